Imports Xunit

Public Class ModMainTests

    ''' <summary>
    ''' The modMain globals are shared and stay set between tests, so each test sets every one that
    ''' GetDB reads before calling it.
    ''' </summary>
    Private Sub SetGlobals(secur As String, connType As Boolean, port As Integer)
        modMain.gSRV = "srv"
        modMain.gLogin = "user"
        modMain.gPWD = "secret"
        modMain.gSecur = secur
        modMain.gConnType = connType
        modMain.gPort = port
    End Sub

    <Fact>
    Public Sub GetDB_TakesTheGlobalsForItsDefaults()
        SetGlobals("False", False, 0)
        ' With no sBaza the catalog is LS00, and gSecur "False" puts the login and password into
        ' the string.
        Assert.Equal("Data Source=srv;Initial Catalog=LS00;User Id=user;Password=secret;Connection TimeOut=60;", modMain.GetDB())
    End Sub

    <Fact>
    Public Sub GetDB_IntegratedSecurityLeavesOutTheLogin()
        SetGlobals("True", False, 0)
        Assert.Equal("Data Source=srv;Initial Catalog=db;Integrated Security=SSPI;Persist Security Info=False;Connection TimeOut=60;", modMain.GetDB(sBaza:="db"))
        SetGlobals("False", False, 0)
        ' NTAuth:=True gives integrated security even when gSecur is "False".
        Assert.Contains("Integrated Security=SSPI;", modMain.GetDB(NTAuth:=True))
    End Sub

    <Fact>
    Public Sub GetDB_InternetConnectionGoesOverTcpToThePort()
        SetGlobals("False", True, 14330)
        ' On the internet path the server gets a tcp: prefix and the port, and the keys are
        ' spelled User ID and Connection Timeout.
        Assert.Equal("Data Source=tcp:srv,14330;Initial Catalog=db;User ID=user;Password=secret;Connection Timeout=60;", modMain.GetDB(sBaza:="db"))
        SetGlobals("False", False, 0)
        ' With gPort 0, the internet path falls back to port 1433.
        Assert.StartsWith("Data Source=tcp:srv,1433;", modMain.GetDB(bJeLiInternetKonekcija:=True))
    End Sub

    <Fact>
    Public Sub EncryptString_RoundTripsThroughDecryptString()
        Dim cipher As String = modMain.EncryptString("Lozinka čćđšž 123")
        ' The cipher is upper-case hex in groups of 16 digits, that is, whole 8-byte blocks.
        Assert.Matches("^([0-9A-F]{16})+$", cipher)
        Assert.Equal("Lozinka čćđšž 123", modMain.DecryptString(cipher))
    End Sub

    <Fact>
    Public Sub DecryptString_GivesEmptyForTextThatIsNoCipher()
        ' A full block of hex that is no cipher and a string shorter than a block both give ""
        ' rather than an exception.
        Assert.Equal("", modMain.DecryptString("0123456789ABCDEF"))
        Assert.Equal("", modMain.DecryptString("ABCD"))
    End Sub

End Class
