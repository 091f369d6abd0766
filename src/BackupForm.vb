' A backup manager window that lists the files in the data folder matching a string-table pattern,
' newest first, in a grid. The grid drives the actions: create opens BackupNameForm and reloads
' the list, restore hands the selected file to DatabaseSetup and restarts the application, and
' delete removes the file and its grid row. _showAdvanced must be set before the form loads,
' because Load reads it to decide whether the create or the restore controls are shown.
Imports System.IO
Imports App.Strings

Public Class BackupForm

    Dim filepath As String
    ''' <summary>
    ''' Read only in Load. True shows the create controls and hides the restore ones, and False does
    ''' the reverse.
    ''' </summary>
    Friend _showAdvanced As Boolean
    Friend _isInitialized As Boolean
    ''' <summary>
    ''' File name that getListBackup reselects after a create. It must match a value in the grid's
    ''' name column to take effect.
    ''' </summary>
    Friend _selectedFile As String

    '-------------------------------------------------------------------------
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles BackupButton.Click, BackupItem.Click
        ' _saved must be read after the dialog closes and before Dispose.
        BackupNameForm.ShowDialog()
        If BackupNameForm._saved Then 'form backup_create setelah proses OK
            getListBackup(True)
        End If
        ' Disposing the default instance means the next click builds a fresh BackupNameForm with
        ' _saved back at its initial value.
        BackupNameForm.Dispose()
    End Sub
    '-------------------------------------------------------------------------
    Private Sub btnRestore_Click(sender As Object, e As EventArgs) Handles RestoreItem.Click, RestoreButton.Click
        ' The row count is used as a Boolean, so an empty grid gives False and the handler does
        ' nothing. This also keeps CurrentRow from being read with no rows.
        If BackupGrid.Rows.Count Then
            If RestoreButton.Enabled = True Then
                If MsgBox(StringTable.GetString163() + BackupGrid.Item(StringTable.GetString141(), BackupGrid.CurrentRow.Index).Value.ToString + StringTable.GetString164(), vbYesNo + vbQuestion, StringTable.GetString93()) <> vbNo Then
                    ' The path joins DataFolder, a separator-like string from the string table and
                    ' the name-column value, the same way delete builds it.
                    DatabaseSetup.RestoreDatabase(DatabaseModule.DataFolder + StringTable.GetString165() + BackupGrid.Item(StringTable.GetString141(), BackupGrid.CurrentRow.Index).Value.ToString)
                    MsgBox(StringTable.GetString166(), vbInformation, StringTable.GetString90())
                    ' Restart starts a new instance, and ExitThread ends this thread's message
                    ' loop so the new instance runs on the restored data.
                    Application.Restart()
                    Application.ExitThread()
                End If
            End If
        End If
    End Sub
    '-------------------------------------------------------------------------
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click, DeleteItem.Click
        If BackupGrid.Rows.Count Then
            If DeleteButton.Enabled = True Then
                ' When confirmation is unchecked, the file is deleted with no prompt at all.
                If ConfirmDeleteItem.Checked = True Then
                    If MsgBox(StringTable.GetString167() + BackupGrid.Item(StringTable.GetString141(), BackupGrid.CurrentRow.Index).Value.ToString + StringTable.GetString164(), vbYesNo + vbQuestion, StringTable.GetString93()) <> vbNo Then
                        My.Computer.FileSystem.DeleteFile(DatabaseModule.DataFolder + StringTable.GetString165() + BackupGrid.Item(StringTable.GetString141(), BackupGrid.CurrentRow.Index).Value.ToString)
                        ' Only the grid row is removed; the list is not rebuilt, so row order and
                        ' the other rows stay as they were.
                        BackupGrid.Rows.Remove(BackupGrid.CurrentRow)
                    End If
                Else
                    My.Computer.FileSystem.DeleteFile(DatabaseModule.DataFolder + StringTable.GetString165() + BackupGrid.Item(StringTable.GetString141(), BackupGrid.CurrentRow.Index).Value.ToString)
                    BackupGrid.Rows.Remove(BackupGrid.CurrentRow)
                End If
            End If
        End If
    End Sub
    '-------------------------------------------------------------------------
    Private Sub Panel1_SizeChanged(sender As Object, e As EventArgs) Handles GridPanel.SizeChanged
        ' Keeps the grid exactly as tall as its panel whenever the panel is resized.
        BackupGrid.Height = GridPanel.Height
    End Sub
    '-------------------------------------------------------------------------
    Private Sub BackupForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName + StringTable.GetString168()
        ' The date column's display format is DatabaseModule.DateFormat followed by a string-table
        ' suffix.
        BackupGrid.Columns(StringTable.GetString143()).DefaultCellStyle.Format = DatabaseModule.DateFormat + StringTable.GetString169()
        BackupButton.Visible = _showAdvanced
        BackupItem.Visible = _showAdvanced
        RestoreButton.Visible = Not _showAdvanced
        RestoreItem.Visible = Not _showAdvanced
        getListBackup(False)
    End Sub
    '-------------------------------------------------------------------------
    Private Sub getListBackup(ByVal lastRow As Boolean)
        Dim diT = New IO.DirectoryInfo(DatabaseModule.DataFolder)
        ' Sorting by LastWriteTime descending puts the newest backup in row 0. For example, files
        ' written at 10:00 and 11:00 list the 11:00 one first.
        Dim Files = diT.GetFiles(StringTable.GetString170()).OrderByDescending(Function(x) x.LastWriteTime).Select(Function(x) x)
        Dim ResultList As Queue(Of FileInfo) = New Queue(Of FileInfo)(Files)

        ' Clearing first lets refresh and post-create reloads rebuild the list without duplicate
        ' rows.
        BackupGrid.Rows.Clear()
        ' With no matching files the loop runs from 0 to -1, so it never executes and the grid
        ' stays empty.
        For rowBackup = 0 To ResultList.Count - 1
            BackupGrid.Rows.Add()
            BackupGrid.Item(StringTable.GetString141(), rowBackup).Value = ResultList(rowBackup).Name
            BackupGrid.Item(StringTable.GetString143(), rowBackup).Value = ResultList(rowBackup).LastWriteTime
        Next
        If BackupGrid.Rows.Count > 0 Then
            ' Only after a create does this reselect the row whose file name matches _selectedFile.
            If lastRow Then DatabaseModule.SelectRowByValue(BackupGrid, StringTable.GetString141(), _selectedFile)
        End If
    End Sub
    '-------------------------------------------------------------------------
    'FUNGSI DELEGATE
    '-------------------------------------------------------------------------
    Private Sub Grid_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles BackupGrid.CellDoubleClick
        ' A double-click goes through the restore handler, so it still needs RestoreButton.Enabled
        ' and the user's confirmation.
        If BackupGrid.RowCount > 0 Then btnRestore_Click(sender, e)
    End Sub
    '-------------------------------------------------------------------------
    Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs) Handles BackupGrid.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
            Case Else
        End Select
    End Sub
    '-------------------------------------------------------------------------
    Private Sub grid_KeyUp(sender As Object, e As KeyEventArgs)
        ' Passes the key code, this form and the grid to DatabaseModule.HandleGridKey, with False
        ' as its third argument.
        DatabaseModule.HandleGridKey(e.KeyCode, Me, False, BackupGrid)
    End Sub
    '-------------------------------------------------------------------------
    'MENU
    '-------------------------------------------------------------------------
    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles ExitItem.Click, ExitButton.Click
        Close()
    End Sub
    '-------------------------------------------------------------------------
    Private Sub mnuDelete_Confirmation_Click(sender As Object, e As EventArgs) Handles ConfirmDeleteItem.Click
        ' Flips the menu check state on each click. Delete reads it to decide whether to prompt.
        If ConfirmDeleteItem.Checked Then
            ConfirmDeleteItem.Checked = Not True
        Else
            ConfirmDeleteItem.Checked = Not False
        End If
    End Sub
    '-------------------------------------------------------------------------
    Private Sub mnuRefresh_Click(sender As Object, e As EventArgs) Handles RefreshItem.Click
        ' Passing False reloads the list without trying to reselect _selectedFile.
        getListBackup(False)
    End Sub
    '-------------------------------------------------------------------------

End Class
