Imports System.Configuration
Imports System.Data.SqlClient
Imports lorneTra.TecDoc.MileNorTableAdapters
Imports Xunit

' Through MileNor's tblArtikliTableAdapter, whose connection is My.Settings.SOLRILORBaza from the
' program's app.config: the SQL Server stand-in with the sample rows. Tests that write use rows of
' their own or put the sample rows back.
Public Class TableAdapterTests

    ' Mono's settings provider reads the config file of the entry assembly, which a test's domain lacks;
    ' this test assembly's config is the program's app.config, so My.Settings is handed its value here.
    Shared Sub New()
        Global.lorneTra.TecDoc.My.MySettings.Default("SOLRILORBaza") = ConfigurationManager.ConnectionStrings("lorneTra.TecDoc.My.MySettings.SOLRILORBaza").ConnectionString
    End Sub

    ''' <summary>
    ''' Single throws when the code is missing or appears twice, so each lookup also checks that
    ''' ART_SIFRA is unique.
    ''' </summary>
    Private Shared Function Article(table As MileNor.tblArtikliDataTable, sifra As String) As MileNor.tblArtikliRow
        Return table.Single(Function(r) r.ART_SIFRA = sifra)
    End Function

    ''' <summary>
    ''' Inserts through a plain SqlConnection, outside the adapter, with only the code, the name
    ''' "Test " &amp; code and group 9 set. The tests below rely on group 9 when they delete by
    ''' original values.
    ''' </summary>
    Private Shared Sub Insert(sifra As String)
        Using connection As New SqlConnection(Global.lorneTra.TecDoc.My.MySettings.Default.SOLRILORBaza),
              command As New SqlCommand("INSERT INTO dbo.tblArtikli (ART_SIFRA, ART_NAZIV, ART_GRUPA) VALUES (@sifra, @naziv, @grupa)", connection)
            command.Parameters.AddWithValue("@sifra", sifra)
            command.Parameters.AddWithValue("@naziv", "Test " & sifra)
            command.Parameters.AddWithValue("@grupa", CShort(9))
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub Fill_AndGetData_ReadTheArticles()
        Dim data As New MileNor()
        Dim adapter As New tblArtikliTableAdapter()
        ' Fill returns the number of rows it loaded, here the five sample rows. That count holds
        ' only while every row another test inserts is deleted again.
        Assert.Equal(5, adapter.Fill(data.tblArtikli))
        Dim oil As MileNor.tblArtikliRow = Article(data.tblArtikli, "1000005")
        Assert.Equal({"Ulje motorno 5W-40", "l", "T", "EDGE 5W40", "CASTROL", "Castrol Edge 5W-40"}, {oil.ART_NAZIV, oil.ART_JM, oil.ART_VRSTA, oil.ART_KATBR, oil.ART_PROIZVID, oil.ART_NAZIV2})
        ' The group and importer of 1000005 are NULL; in the main form's grid the group shows as
        ' an empty cell.
        Assert.True(oil.IsART_GRUPANull() AndAlso oil.IsART_UVOZNIKNull())
        Assert.Equal(CShort(2), Article(data.tblArtikli, "1000003").ART_GRUPA)
        ' GetData reads the same rows, in the same order, as Fill.
        Assert.Equal(data.tblArtikli.Select(Function(r) r.ART_SIFRA), adapter.GetData().Select(Function(r) r.ART_SIFRA))
    End Sub

    <Fact>
    Public Sub Update_WritesAChangedRowBack()
        Dim adapter As New tblArtikliTableAdapter()
        Dim table As MileNor.tblArtikliDataTable = adapter.GetData()
        Dim plug As MileNor.tblArtikliRow = Article(table, "1000004")
        plug.ART_NAZIV2 = "Svjećica NGK BKR6E"
        plug.ART_GRUPA = 4
        Assert.Equal(1, adapter.Update(plug))
        Dim saved As MileNor.tblArtikliRow = Article(adapter.GetData(), "1000004")
        Assert.Equal("Svjećica NGK BKR6E", saved.ART_NAZIV2)
        Assert.Equal(CShort(4), saved.ART_GRUPA)

        ' This Update takes explicit values: the new ones first, with Nothing putting ART_NAZIV2
        ' back to NULL, then the code and the originals as the row stands after the first update
        ' (group 4, second name set). With any other originals no row matches and the count is 0.
        Assert.Equal(1, adapter.Update("Svjećica", "kom", "R", "BKR6E", 3, "NGK", "AUTODIJ", Nothing,
                                       "1000004", "Svjećica", "kom", "R", "BKR6E", 4, "NGK", "AUTODIJ", "Svjećica NGK BKR6E"))
        Dim restored As MileNor.tblArtikliRow = Article(adapter.GetData(), "1000004")
        Assert.True(restored.IsART_NAZIV2Null())
        Assert.Equal(CShort(3), restored.ART_GRUPA)
    End Sub

    <Fact>
    Public Sub Delete_RemovesTheRowOfItsOriginalValues()
        Insert("T-DELETE")
        Dim adapter As New tblArtikliTableAdapter()
        ' Delete matches on the original values. Group 8 differs from Insert's 9, so no row is
        ' removed and the count is 0; with 9 the row goes.
        Assert.Equal(0, adapter.Delete("T-DELETE", "Test T-DELETE", Nothing, Nothing, Nothing, 8, Nothing, Nothing, Nothing))
        Assert.Equal(1, adapter.Delete("T-DELETE", "Test T-DELETE", Nothing, Nothing, Nothing, 9, Nothing, Nothing, Nothing))
        Assert.DoesNotContain("T-DELETE", adapter.GetData().Select(Function(r) r.ART_SIFRA))
    End Sub

    <Fact>
    Public Sub Update_OfAStaleRowRaisesDBConcurrencyExceptionAndChangesNothing()
        Insert("T-STALE")
        Dim adapter As New tblArtikliTableAdapter()
        Dim first As MileNor.tblArtikliDataTable = adapter.GetData()
        ' Two copies of the same rows, both read before either is changed.
        Dim stale As MileNor.tblArtikliDataTable = adapter.GetData()
        Article(first, "T-STALE").ART_NAZIV = "First"
        Assert.Equal(1, adapter.Update(first))
        Article(stale, "T-STALE").ART_NAZIV = "Stale"
        ' The stale copy still carries "Test T-STALE" as its original name, which no longer
        ' matches the stored "First". Its update therefore touches no row, and the adapter throws.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(stale))
        Dim saved As MileNor.tblArtikliRow = Article(adapter.GetData(), "T-STALE")
        Assert.Equal("First", saved.ART_NAZIV)
        ' Removes the row by the values it now has: the name "First" and group 9.
        adapter.Delete("T-STALE", "First", Nothing, Nothing, Nothing, 9, Nothing, Nothing, Nothing)
    End Sub

End Class
