Public Class TutorialFormTests
    <Fact>
    Public Sub TheTutorialListShowsTheTitleAndLinkOfEachLineWithASeparator()
        Dim separator As String = StringTable.CachedString853()
        Dim listFile As String = Windows.Forms.Application.StartupPath + StringTable.CachedString852()
        IO.File.WriteAllLines(listFile, {"Sales" & separator & "http://localhost/sales", "no separator",
                                         "Backup" & separator & "http://localhost/backup"})
        Dim form As New TutorialForm
        Try
            form.Show()
            Dim rows = form.TutorialGrid.Rows.Cast(Of Windows.Forms.DataGridViewRow)().Select(
                Function(row) row.Cells(StringTable.CachedString846()).Value & " " & row.Cells(StringTable.CachedString848()).Value)
            Assert.Equal({"Sales http://localhost/sales", "Backup http://localhost/backup"}, rows)
        Finally
            form.Close()
            IO.File.Delete(listFile)
        End Try
    End Sub
End Class
