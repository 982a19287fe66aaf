' On load, the form reads SQL Server connection settings from a current-user registry key into
' shared module globals (server, database, security mode, login, password, connection type, port),
' using defaults where a value cannot be read. A missing server, database name or password clears
' a flag that stops all database work. While the flag stays set, it reads the company name for the
' window title and then calls PopulateGCC, which loads the article table into a dataset bound to
' the grid. GetDB is called only after every global has been set.
Imports Microsoft.Win32
Imports System.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports lorneTra.TecDoc.modMain

Public Class xMainForm

    ''' <summary>
    ''' Set at load and cleared by any failed required read; it gates both the title query and the
    ''' grid load.
    ''' </summary>
    Dim gMozeSeRaditi As Boolean
    Dim gRegNameLineSys As String = "Line.Sys"
    Dim gRegistryLineSys As String = "Software\e-Line\" & gRegNameLineSys

    Private Sub xMainForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'Modul kreće raditi
        gMozeSeRaditi = True

        'Čitam registry
        Dim xRegKey As RegistryKey = Registry.CurrentUser.OpenSubKey(gRegistryLineSys)

        'Registry - SQL podaci
        Dim xRegHodler As String
        'SQL Server
        Try
            ' If the key or value is absent, xRegKey or GetValue gives Nothing, so this line
            ' throws and the Catch applies the fallback.
            xRegHodler = xRegKey.GetValue("SQLServer").ToString()
            gSRV = xRegHodler
        Catch ex As Exception
            xRegHodler = "0"
            gSRV = ""
            gMozeSeRaditi = False
        End Try
        'SQL DB Name
        Try
            xRegHodler = xRegKey.GetValue("DatabaseName").ToString()
            gDBName = xRegHodler
            Me.Text = "HSL Plate - " & gDBName
        Catch ex As Exception
            xRegHodler = "NA"
            gDBName = "NA"
            gMozeSeRaditi = False
        End Try
        'Integriani sistem
        Try
            xRegHodler = xRegKey.GetValue("IntSecurity").ToString()
            ' CBool accepts text such as "True" or "1"; any other text throws, leaving False.
            gSecur = CBool(xRegHodler)
        Catch ex As Exception
            xRegHodler = "0"
            gSecur = False
        End Try
        'Informacija o korisniku
        Try
            xRegHodler = xRegKey.GetValue("UID").ToString()
            gLogin = xRegHodler
        Catch ex As Exception
            xRegHodler = "0"
            gLogin = "sa"
        End Try
        'Lozinka
        Try
            xRegHodler = xRegKey.GetValue("PWD").ToString()
            ' An empty stored password is used as is rather than decrypted.
            If xRegHodler = "" Then
                gPWD = ""
            Else
                gPWD = modMain.DecryptString(xRegHodler)
            End If
        Catch ex As Exception
            xRegHodler = "0"
            gPWD = "N/A"
            gMozeSeRaditi = False
        End Try
        'ConnType
        Try
            xRegHodler = xRegKey.GetValue("ConnType").ToString()
            gConnType = CBool(xRegHodler)
        Catch ex As Exception
            xRegHodler = 0
            gConnType = False
        End Try
        'Port no
        Try
            xRegHodler = xRegKey.GetValue("PortNo").ToString()
            ' Non-numeric text makes CInt throw, so the standard SQL Server port 1433 is used.
            gPort = CInt(xRegHodler)
        Catch ex As Exception
            xRegHodler = 1433
            gPort = 1433
        End Try

        'Da li se može raditi ....
        If gMozeSeRaditi = True Then
            Dim SQLConn As SqlConnection = New SqlConnection(GetDB(, gDBName))
            Dim SQLCmdFindFirma As SqlCommand = New SqlCommand("SELECT F_FIRMAIME FROM dbo.typMojaFirma", SQLConn)
            SQLConn.Open()
            Dim xNazivMe As String = String.Empty
            Try
                ' CloseConnection closes SQLConn when the reader is closed.
                Dim SQLrdr As SqlDataReader = SQLCmdFindFirma.ExecuteReader(CommandBehavior.CloseConnection)
                SQLCmdFindFirma.Dispose()

                ' Only the last row's name is kept; with no rows the title shows an empty name.
                While SQLrdr.Read()
                    xNazivMe = SQLrdr.Item(0)
                End While

                SQLrdr.Close()
            Finally
                ' Released even when the query or a row read fails.
                SQLConn.Dispose()
            End Try

            ' Substring(7) drops the first seven characters, so a ten-character name shows its
            ' last three; a name under seven characters throws.
            Me.Text = "lorneTra.TecDoc - " & xNazivMe & " (" & gDBName.Substring(7) & ")"

            Call Me.PopulateGCC()

        End If
    End Sub

    Private Sub PopulateGCC()
        'Otvaram konekciju prema bazi podataka
        Dim DBConnection As New SqlConnection(GetDB(, gDBName))

        'Otvaram komandu u koju pišem upit za bazu
        Dim SQLAdap As SqlDataAdapter = New SqlDataAdapter
        Dim strUpitSql As String = "SELECT ART_SIFRA, ART_NAZIV, ART_JM, ART_VRSTA, ART_KATBR, ART_GRUPA, ART_PROIZVID, ART_UVOZNIK, ART_NAZIV2, ART_TEKDOK FROM dbo.tblArtikli"
        Dim SQLCmd As New SqlCommand(strUpitSql, DBConnection)
        SQLCmd.CommandType = CommandType.Text
        ' Allows up to 1200 seconds (20 minutes) for reading the whole table.
        SQLCmd.CommandTimeout = 1200

        SQLAdap = New SqlDataAdapter(SQLCmd)
        ' Fill opens the closed connection itself and closes it again, so the state check below
        ' normally finds it closed.
        SQLAdap.Fill(Me.xDS)
        'Zatvoram komande
        SQLCmd.Dispose()
        SQLAdap.Dispose()
        'Zatvaram konekciju prema bazi
        If DBConnection.State = ConnectionState.Open Then
            DBConnection.Close()
        End If
        DBConnection.Dispose()

        Me.GCC.DataSource = Me.xDS.Tables(0)
    End Sub

    ''' <summary>
    ''' Created with the form and filled by PopulateGCC; its first table is the grid's data source.
    ''' </summary>
    Dim xDS As New DataSet("Artikli")

End Class
