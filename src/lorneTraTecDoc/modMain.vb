''' <summary>
''' Builds SQL Server connection strings and converts strings to and from hex-encoded TripleDES
''' ciphertext. GetDB takes explicit arguments, or falls back to the Friend globals below when an
''' argument is left at its sentinel default. GetDB only reads those globals, so callers must fill
''' gSRV, gLogin, gPWD, gSecur, gPort and gConnType beforehand when relying on defaults.
''' EncryptString and DecryptString derive the same key from SecretKey, so text from one is
''' recoverable by the other only while that field is unchanged.
''' </summary>
Module modMain
    ''' <summary>
    ''' Both encryption methods hash this with MD5 into the 16-byte TripleDES key.
    ''' </summary>
    Private SecretKey As String = "YOUR_SECRET_KEY"

    Friend gSRV, gDBName, gSecur, gLogin, gPWD As String
    Friend gConnType As Boolean
    Friend gPort As Integer

    Friend Function GetDB( _
    Optional ByVal sServer As String = "Ime Servera-Inace je gSrv", _
    Optional ByVal sBaza As String = "Ime Baze-Inace je LS00", _
    Optional ByVal NTAuth As Boolean = False, _
    Optional ByVal sLogin As String = "Korisnicko Ime-Inace je gLogin", _
    Optional ByVal sPWD As String = "Korisnicka Lozinka-Inace je gPWD", _
    Optional ByVal bJeLiInternetKonekcija As Boolean = False, _
    Optional ByVal iConnTimeOut As Int16 = 60, _
    Optional ByVal iPort As Integer = 0) As String

        Dim ConnString, vzBaza, vSrv, vLogin, vPWD As String
        Dim vAuth, vInet As Boolean
        Dim vPort As Integer
        Dim vTimeOut As Int16

        ' Each optional string parameter defaults to fixed sentinel text; an argument equal to its
        ' sentinel falls back to the matching global, except the database, which falls back to
        ' LS00.
        If sServer = "Ime Servera-Inace je gSrv" Then vSrv = gSRV Else vSrv = sServer
        If sBaza = "Ime Baze-Inace je LS00" Then vzBaza = "LS00" Else vzBaza = sBaza

        ' Net effect is NTAuth Or CBool(gSecur): integrated security is chosen when either asks
        ' for it, and gSecur is converted only when NTAuth is False.
        If NTAuth Then
            vAuth = NTAuth
        ElseIf Not CBool(gSecur) = NTAuth Then
            vAuth = CBool(gSecur)
        Else
            vAuth = NTAuth
        End If

        ' Port reaches only the internet-style string; for example iPort 0 with gPort 0 gives
        ' 1433, and iPort 0 with gPort 1500 gives 1500.
        If iPort = 0 Then
            If gPort = 0 Then
                vPort = 1433
            Else
                vPort = gPort
            End If
        Else
            vPort = iPort
        End If

        ' Equivalent to bJeLiInternetKonekcija Or gConnType.
        If bJeLiInternetKonekcija Then
            vInet = True
        ElseIf Not gConnType = bJeLiInternetKonekcija Then
            If gConnType Then
                vInet = True
            Else
                vInet = False
            End If
        Else
            vInet = False
        End If

        If sLogin = "Korisnicko Ime-Inace je gLogin" Then vLogin = gLogin Else vLogin = sLogin
        If sPWD = "Korisnicka Lozinka-Inace je gPWD" Then vPWD = gPWD Else vPWD = sPWD

        vTimeOut = iConnTimeOut

        ' The internet form always uses the SQL login with tcp:server,port and ignores the
        ' integrated-security choice.
        If vInet = False Then
            ConnString = "Data Source=" & vSrv & ";Initial Catalog=" & vzBaza & ";"
            If vAuth = False Then
                ConnString = ConnString & "User Id=" & vLogin & ";Password=" & vPWD & ";Connection TimeOut=" & vTimeOut & ";"
            Else
                ConnString = ConnString & "Integrated Security=SSPI;Persist Security Info=False;Connection TimeOut=" & vTimeOut & ";"
            End If
        Else : ConnString = "Data Source=tcp:" & vSrv & "," & vPort & ";Initial Catalog=" & vzBaza & ";User ID=" & vLogin & ";Password=" & vPWD & ";Connection Timeout=" & vTimeOut & ";"
        End If
        Return ConnString
    End Function

    Friend Function EncryptString(ByVal InputString As String) As String
        ' Empty input is replaced, so "" and "n/a" encrypt identically and both decrypt to n/a.
        If InputString = "" Then InputString = "n/a"

        Dim TripleDES As New System.Security.Cryptography.TripleDESCryptoServiceProvider()

        Dim dataToEncrypt As Byte() = System.Text.UTF8Encoding.UTF8.GetBytes(InputString)

        Dim Ce As System.Security.Cryptography.MD5CryptoServiceProvider

        Ce = New System.Security.Cryptography.MD5CryptoServiceProvider
        TripleDES.Key = Ce.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(SecretKey))
        ' ECB with the default PKCS7 padding encrypts each 8-byte block independently; n UTF-8
        ' bytes become (n \ 8 + 1) * 8 bytes, so "n/a" gives 8 bytes and 16 hex characters.
        TripleDES.Mode = System.Security.Cryptography.CipherMode.ECB
        Dim strm As New System.IO.MemoryStream
        Dim encrStream As New System.Security.Cryptography.CryptoStream(strm, TripleDES.CreateEncryptor, System.Security.Cryptography.CryptoStreamMode.Write)
        encrStream.Write(dataToEncrypt, 0, dataToEncrypt.Length)
        encrStream.FlushFinalBlock()

        Dim sBuilder As New System.Text.StringBuilder()

        Dim byteArr() As Byte
        byteArr = strm.ToArray()

        ' Two uppercase hex digits per byte, the format DecryptString parses back.
        For index As Int32 = 0 To UBound(byteArr)
            sBuilder.AppendFormat("{0:X2}", byteArr(index))
        Next index

        Return sBuilder.ToString
    End Function

    Friend Function DecryptString(ByVal InputString As String) As String
        Dim TripleDES As New System.Security.Cryptography.TripleDESCryptoServiceProvider()

        Dim Ce As New System.Security.Cryptography.MD5CryptoServiceProvider
        TripleDES.Key = Ce.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(SecretKey))
        TripleDES.Mode = System.Security.Cryptography.CipherMode.ECB

        ' Expects an even-length hex string as EncryptString produces; each character pair becomes
        ' one byte.
        Dim DataToDecrypt(InputString.Length / 2 - 1) As Byte

        Dim z As Integer

        For z = 0 To (InputString.Length / 2 - 1)
            ' Non-hex text throws here, outside the Try, so the exception reaches the caller
            ' instead of an empty result.
            Dim q As Integer = Convert.ToInt32(InputString.Substring(z * 2, 2), 16)
            Dim byteConv As New System.ComponentModel.ByteConverter
            DataToDecrypt(z) = 0
            DataToDecrypt(z) = CType(byteConv.ConvertTo(q, GetType(System.Byte)), Byte)
        Next

        Dim strm As New System.IO.MemoryStream
        Dim Decrstream As New System.Security.Cryptography.CryptoStream(strm, TripleDES.CreateDecryptor(), System.Security.Cryptography.CryptoStreamMode.Write)

        Try
            Decrstream.Write(DataToDecrypt, 0, DataToDecrypt.Length)
            Decrstream.FlushFinalBlock()

            Dim byteArr() As Byte
            byteArr = strm.ToArray

            DecryptString = System.Text.UTF8Encoding.UTF8.GetString(byteArr)
        Catch ex As Exception
            DecryptString = ""
        End Try

    End Function
End Module
