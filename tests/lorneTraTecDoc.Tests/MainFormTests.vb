Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainFormTests

    Private Const LineSys As String = "Software\e-Line\Line.Sys"

    Private Shared Function WindowTitles() As String
        Using xwininfo As Process = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text As String = xwininfo.StandardOutput.ReadToEnd()
            xwininfo.WaitForExit()
            Return text
        End Using
    End Function

    Private Shared Function Grid(form As xMainForm) As DataGridView
        Return form.GCC.Controls.OfType(Of DataGridView)().Single()
    End Function

    <Fact>
    Public Sub Start_OpensTheMainWindow()
        Const Title As String = """lorneTra.TecDoc"":"
        Assert.DoesNotContain(Title, WindowTitles())
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lorneTraTecDoc.exe") & """") With {.UseShellExecute = False, .RedirectStandardError = True}
        info.EnvironmentVariables("HOME") = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Using program As Process = Process.Start(info)
            Try
                Dim shown As Boolean = False
                For attempt As Integer = 1 To 60
                    shown = WindowTitles().Contains(Title)
                    If shown OrElse program.HasExited Then Exit For
                    Threading.Thread.Sleep(500)
                Next
                Assert.True(shown, If(program.HasExited, program.StandardError.ReadToEnd(), "the main window did not show"))
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Load_WithoutSettingsKeepsTheTitleAndAnEmptyGrid()
        Registry.CurrentUser.DeleteSubKeyTree(LineSys, False)
        Using form As xMainForm = Global.lorneTra.TecDoc.My.MyProject.Forms.xMainForm
            form.Show()
            Assert.Equal("lorneTra.TecDoc", form.Text)
            Assert.Equal("", modMain.gSRV)
            Dim view As DataGridView = Grid(form)
            Assert.Equal({"Šifra", "Naziv", "Kataloški broj", "Grupa", "Proizvođač", "ART_NAZIV2", "Tek DOK"},
                         view.Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText))
            Assert.Equal(0, view.Rows.Count)
        End Using
    End Sub

End Class
