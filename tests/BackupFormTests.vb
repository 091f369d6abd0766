Public Class BackupFormTests
    <Fact>
    Public Sub TheBackupMenuShowsBackupControlsAndTheRestoreMenuShowsRestoreControls()
        DatabaseModule.DataFolder = IO.Path.GetTempPath()
        For Each isBackup As Boolean In {True, False}
            Dim form As New BackupForm With {._showAdvanced = isBackup}
            form.Show()
            Assert.Equal(isBackup, form.BackupButton.Visible)
            Assert.Equal(Not isBackup, form.RestoreButton.Visible)
            form.Close()
        Next
    End Sub
End Class
