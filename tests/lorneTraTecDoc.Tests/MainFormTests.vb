Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The SQL Server stand-in must be listening on 127.0.0.1,14330 with the schema and the sample rows
' (the README's test command starts it).
Public Class MainFormTests

    ''' <summary>
    ''' The HKCU key that WriteSettings fills and the no-settings test deletes; the form's Load is
    ''' expected to find its connection settings there.
    ''' </summary>
    Private Const LineSys As String = "Software\e-Line\Line.Sys"
    Private Const CompanyTitle As String = "lorneTra.TecDoc - Mile Nor d.o.o. (R032011)"

    ''' <summary>
    ''' The expected grid rows, one array per row with cells in display order. An empty string is a
    ''' NULL cell, because Cells turns DBNull into "", so 1000005 has no group and 1000004 has
    ''' nothing in the last two columns.
    ''' </summary>
    Private Shared ReadOnly Articles As String()() = {
        New String() {"1000001", "Filter ulja", "OC 90", "1", "KNECHT", "Filter ulja Knecht OC 90", "OC90"},
        New String() {"1000002", "Filter zraka", "C 2029", "1", "MANN", "Filter zraka Mann C 2029", "C2029"},
        New String() {"1000003", "Pločice kočnice prednje", "0 986 424 217", "2", "BOSCH", "Kočione pločice Bosch", "0986424217"},
        New String() {"1000004", "Svjećica", "BKR6E", "3", "NGK", "", ""},
        New String() {"1000005", "Ulje motorno 5W-40", "EDGE 5W40", "", "CASTROL", "Castrol Edge 5W-40", ""}}

    ''' <summary>
    ''' All standard output is read before WaitForExit, so a child that fills the pipe cannot block
    ''' while the test waits for it.
    ''' </summary>
    Private Shared Function Run(program As String, arguments As String) As String
        Using started As Process = Process.Start(New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text As String = started.StandardOutput.ReadToEnd()
            started.WaitForExit()
            Return text
        End Using
    End Function

    ' Starts the program as its users do, with HOME (where Mono keeps HKCU) in a new folder that
    ' prepare may fill, and tells whether a window of that title shows.
    Private Shared Function ShowsWindow(title As String, Optional prepare As String = Nothing) As Boolean
        ' A random folder name gives each call its own empty HOME, so settings from one test never
        ' reach another test's run.
        Dim home As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        ' The prepare command runs in bash with HOME set to that folder, so whatever settings it
        ' writes land in this run's registry and not in the test process's.
        If prepare IsNot Nothing Then Run("bash", "-c ""HOME='" & home & "' " & prepare & """")
        ' xwininfo prints each window name in double quotes followed by a colon. Matching the
        ' closing quote and colon makes the search exact, so "lorneTra.TecDoc" does not match
        ' CompanyTitle, which starts with it.
        Dim quoted As String = """" & title & """:"
        ' No such window may exist before the start, or a window left over from an earlier run
        ' would pass the test.
        Assert.DoesNotContain(quoted, Run("xwininfo", "-root -tree"))
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lorneTraTecDoc.exe") & """") With {.UseShellExecute = False}
        info.EnvironmentVariables("HOME") = home
        Using program As Process = Process.Start(info)
            Try
                ' The window is polled up to 60 times, 500 ms apart, which is about 30 seconds. A
                ' program that exits first, as in a crash at start, fails at once.
                For attempt As Integer = 1 To 60
                    If Run("xwininfo", "-root -tree").Contains(quoted) Then Return True
                    If program.HasExited Then Return False
                    Threading.Thread.Sleep(500)
                Next
                Return False
            Finally
                ' This runs on every outcome, so the next test starts with no window of the
                ' program left open.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Function

    ''' <summary>
    ''' The settings go into this process's own HKCU, which the in-process form from LoadedForm
    ''' reads. The password is stored in the form EncryptString produces.
    ''' </summary>
    Private Shared Sub WriteSettings(server As String, connType As Boolean, port As Integer)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(LineSys)
            key.SetValue("SQLServer", server)
            key.SetValue("DatabaseName", "SOLRILOR032011")
            key.SetValue("IntSecurity", "False")
            key.SetValue("UID", "sa")
            key.SetValue("PWD", modMain.EncryptString("TecDoc#1"))
            key.SetValue("ConnType", connType.ToString())
            key.SetValue("PortNo", port.ToString())
        End Using
    End Sub

    ' The main window as the program creates it, after Load; the caller disposes of it.
    Private Shared Function LoadedForm() As xMainForm
        ' This is the My.Forms default instance: Show raises Load, and after the caller disposes
        ' of the form the next access creates a new one, so each test gets a fresh form.
        Dim form As xMainForm = Global.lorneTra.TecDoc.My.MyProject.Forms.xMainForm
        form.Show()
        Return form
    End Function

    Private Shared Function Grid(form As xMainForm) As DataGridView
        Return form.GCC.Controls.OfType(Of DataGridView)().Single()
    End Function

    ''' <summary>
    ''' Cells are ordered by DisplayIndex to follow the columns as shown, and Convert.ToString turns
    ''' DBNull into "", which is how Articles writes NULL.
    ''' </summary>
    Private Shared Function Cells(view As DataGridView) As String()()
        Return view.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().OrderBy(Function(c) c.OwningColumn.DisplayIndex).Select(Function(c) Convert.ToString(c.Value)).ToArray()).ToArray()
    End Function

    <Fact>
    Public Sub Start_OpensTheMainWindow()
        Assert.True(ShowsWindow("lorneTra.TecDoc"), "the main window did not show")
    End Sub

    <Fact>
    Public Sub Start_WithTheSettingsScriptShowsTheCompanyInTheTitle()
        ' The settings script lies five folders up from the test output folder, under stubs.
        Dim script As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/line-sys.sh"))
        Assert.True(ShowsWindow(CompanyTitle, "bash '" & script & "'"), "no window titled " & CompanyTitle)
    End Sub

    <Fact>
    Public Sub Load_WithoutSettingsKeepsTheTitleAndAnEmptyGrid()
        ' Passing False lets the call succeed when the key is already absent.
        Registry.CurrentUser.DeleteSubKeyTree(LineSys, False)
        Using form As xMainForm = LoadedForm()
            Assert.Equal("lorneTra.TecDoc", form.Text)
            ' An empty gSRV shows that no server was read from the registry.
            Assert.Equal("", modMain.gSRV)
            Dim view As DataGridView = Grid(form)
            Assert.Equal({"Šifra", "Naziv", "Kataloški broj", "Grupa", "Proizvođač", "ART_NAZIV2", "Tek DOK"},
                         view.Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText))
            Assert.Equal(0, view.Rows.Count)
        End Using
    End Sub

    ' On a LAN SQLServer holds host,port; over an internet connection (ConnType) the port is PortNo.
    <Theory>
    <InlineData("127.0.0.1,14330", False, 0)>
    <InlineData("127.0.0.1", True, 14330)>
    Public Sub Load_ShowsTheCompanyAndEveryArticle(server As String, internet As Boolean, port As Integer)
        WriteSettings(server, internet, port)
        Using form As xMainForm = LoadedForm()
            Assert.Equal(CompanyTitle, form.Text)
            Assert.Equal(Articles, Cells(Grid(form)))
        End Using
    End Sub

End Class
