' Lists products in a grid and lets the user add, edit, delete, print and filter them, or pick one
' for a caller. Every load runs the query built from _selectQuery, _filterClause and _orderClause,
' and the two search boxes rebuild the filter part. New and edit go through the shared
' ProductEditForm instance and reload only when it reports a save. In pick mode, a double-click or
' Enter closes the form. FormClosing then copies the current row's id, code and name into the
' Friend fields for the caller to read. Option Compare Text makes string comparisons here, such as
' the _selectedId check in Load, case-insensitive.
Option Compare Text

Imports App.Strings

Public Class ProductListForm
    Private _selectQuery As String
    Private _filterClause As String
    Private _orderClause As String
    ''' <summary>
    ''' Set by the caller before showing the form; in pick mode Load preselects _selectedId, and
    ''' Enter or double-click close the form instead of editing.
    ''' </summary>
    Friend _pickMode As Boolean
    ''' <summary>
    ''' Read on entry as the row to preselect, and overwritten by FormClosing with the current row's
    ''' values on exit.
    ''' </summary>
    Friend _selectedId As String
    Friend _selectedCode As String
    Friend _selectedName As String
    Friend _allowEdit As Boolean
    Friend _allowDelete As Boolean
    Friend _allowPrint As Boolean
    Friend _allowExport As Boolean
    Friend _allowRefresh As Boolean
    Private _windowResized As Boolean

    Private Sub NewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewItem.Click, NewButton.Click
        ' The new-item path passes the same table value that Load treats as "nothing selected".
        ' Disposing afterwards makes the next My.Forms access build a fresh edit form.
        My.Forms.ProductEditForm._productId = StringTable.GetString102()
        My.Forms.ProductEditForm._isEditing = False
        My.Forms.ProductEditForm.ShowDialog()
        ' LoadData(True) reselects the row whose id is in _selectedId, not the item just saved.
        If My.Forms.ProductEditForm._saved = True Then
            LoadData(True)
        End If
        My.Forms.ProductEditForm.Dispose()
    End Sub

    Private Sub EditItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditItem.Click, EditButton.Click
        ' Double-click and the grid's Enter key also arrive here, so a disabled Edit button blocks
        ' those paths too.
        If ProductGrid.Rows.Count <> 0 And EditButton.Enabled Then
            My.Forms.ProductEditForm._productId = ProductGrid.Item(StringTable.GetString258(), ProductGrid.CurrentRow.Index).Value.ToString
            My.Forms.ProductEditForm._isEditing = True
            My.Forms.ProductEditForm.ShowDialog()
            If My.Forms.ProductEditForm._saved = True Then
                LoadData(True)
            End If
            My.Forms.ProductEditForm.Dispose()
        End If
    End Sub

    ' Delete in a filter box edits its text; elsewhere it is the delete menu's shortcut.
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If keyData = Keys.Delete AndAlso TypeOf ActiveControl Is TextBox Then Return False
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub DeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteItem.Click, DeleteButton.Click
        If ProductGrid.Rows.Count <> 0 And DeleteButton.Enabled Then
            ' When confirmation is unchecked the delete runs at once; otherwise any answer but No
            ' goes ahead.
            If ConfirmDeleteItem.Checked = False OrElse MsgBox(StringTable.CachedString1098() & ProductGrid.Item(StringTable.GetString261(), ProductGrid.CurrentRow.Index).Value.ToString & StringTable.GetString164(), MsgBoxStyle.Question + MsgBoxStyle.YesNo, StringTable.GetString93()) <> MsgBoxResult.No Then
                DatabaseModule.ExecuteCommand(StringTable.CachedString1099() & ProductGrid.Item(StringTable.GetString258(), ProductGrid.CurrentRow.Index).Value.ToString)
                ' The row is removed locally rather than reloading, so the rest of the grid and
                ' its position stay as they were.
                ProductGrid.Rows.Remove(ProductGrid.CurrentRow)
            End If
        End If
    End Sub

    Private Sub PrintItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintItem.Click, PrintButton.Click
        Dim Param As String = StringTable.CachedString1100()
        DatabaseModule.ShowReport(Application.StartupPath & StringTable.CachedString1101(), Param, Nothing)
    End Sub

    Private Sub ContentPanel_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContentPanel.SizeChanged
        ' Keeps the grid filling the panel below the search box, with one pixel of overlap.
        ProductGrid.Height = ContentPanel.Height - SearchNameTextBox.Height + 1
    End Sub

    Private Sub ProductListForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs however the form closes, including Exit, so a caller in pick mode always gets the
        ' current row or the fallback id.
        If ProductGrid.SelectedRows.Count > 0 Then
            _selectedId = ProductGrid.Item(StringTable.GetString258(), ProductGrid.CurrentRow.Index).Value.ToString
            _selectedCode = ProductGrid.Item(StringTable.GetString259(), ProductGrid.CurrentRow.Index).Value.ToString
            _selectedName = ProductGrid.Item(StringTable.GetString261(), ProductGrid.CurrentRow.Index).Value.ToString
        Else
            ' Only the id gets a fallback; code and name keep whatever they held before.
            _selectedId = StringTable.GetString50()
        End If
        ProductGrid.DataSource = Nothing
    End Sub

    Private Sub ProductListForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = Application.ProductName & StringTable.CachedString1102()
        ProductGrid.AutoGenerateColumns = False
        ProductGrid.Columns.Item(StringTable.CachedString1003()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat
        ProductGrid.Columns.Item(StringTable.CachedString1004()).DefaultCellStyle.Format = AppSettings.DiscountFormat
        ' The two columns use opposite visibility, so exactly one of them shows, depending on
        ' UseDiscountPercent.
        ProductGrid.Columns.Item(StringTable.CachedString1004()).Visible = AppSettings.UseDiscountPercent
        ProductGrid.Columns.Item(StringTable.CachedString1005()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat
        ProductGrid.Columns.Item(StringTable.CachedString1005()).Visible = Not (AppSettings.UseDiscountPercent)
        ' The configured page size is spliced between the two fixed parts of the select text.
        _selectQuery = StringTable.CachedString1103() & DatabaseModule.PageSize.ToString() & StringTable.CachedString1104()
        _orderClause = StringTable.GetString299()
        _filterClause = StringTable.GetString102()
        LoadData(False)
        ' The first load does not reselect, so the caller's id is applied here, and only in pick
        ' mode.
        If _pickMode And _selectedId <> StringTable.GetString102() Then
            DatabaseModule.SelectRowByValue(ProductGrid, StringTable.GetString258(), _selectedId)
        End If
    End Sub

    Private Sub ProductListForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If _windowResized = False Then
            ' Only the first Resize counts. It locks the maximum width to the form's starting
            ' width and the maximum height to the working area of the screen it is on.
            Me.MaximumSize = New Size(Me.Width, Screen.FromRectangle(Me.Bounds).WorkingArea.Size.Height)
            _windowResized = True
        End If
    End Sub

    Private Sub LoadData(ByVal reselect As Boolean)
        ' The filter sits between select and order text, so each filter string must fit that
        ' position.
        ProductGrid.DataSource = DatabaseModule.LoadTable(_selectQuery & _filterClause & _orderClause)
        If ProductGrid.Rows.Count <> 0 Then
            ' Reselecting is skipped on an empty result.
            If reselect Then DatabaseModule.SelectRowByValue(ProductGrid, StringTable.GetString258(), _selectedId)
        End If
    End Sub

    Private Sub ProductGrid_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductGrid.CellDoubleClick
        If ProductGrid.RowCount > 0 Then
            If _pickMode Then
                Me.Close()
            Else
                ' The cell event args are passed through, but EditItem_Click ignores them and uses
                ' the current row.
                Call EditItem_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub ProductGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProductGrid.KeyDown
        If e.KeyCode = Keys.Enter Then
            If _pickMode Then
                Me.Close()
            Else
                Call EditItem_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub SearchTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchNameTextBox.KeyDown, SearchCodeTextBox.KeyDown
        ' The helper decides from the key, pick mode and grid; a True result opens the current row
        ' for editing.
        If DatabaseModule.HandleGridKey(e.KeyCode, Me, _pickMode, ProductGrid) Then
            Call EditItem_Click(sender, e)
        End If
    End Sub

    Private Sub SearchCodeTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchCodeTextBox.TextChanged
        ' Each box replaces the whole filter, so code and name searches never combine; the last
        ' box edited wins. The typed text has one table string replaced by another before it is
        ' spliced in.
        _filterClause = StringTable.CachedString1105() & Replace(SearchCodeTextBox.Text, StringTable.GetString309(), StringTable.GetString310()) & StringTable.GetString311()
        LoadData(False)
    End Sub

    Private Sub SearchNameTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchNameTextBox.TextChanged
        _filterClause = StringTable.CachedString1106() & Replace(SearchNameTextBox.Text, StringTable.GetString309(), StringTable.GetString310()) & StringTable.GetString311()
        LoadData(False)
    End Sub

    Private Sub ConfirmDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmDeleteItem.Click
        ' Toggles the check by hand; its state decides whether DeleteItem_Click asks before
        ' deleting.
        If ConfirmDeleteItem.Checked = True Then
            ConfirmDeleteItem.Checked = False
        Else
            ConfirmDeleteItem.Checked = True
        End If
    End Sub

    Private Sub ReloadItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadItem.Click
        LoadData(False)
    End Sub

    ''' <summary>
    ''' Cut and Exit both close the form, so they also run the FormClosing selection capture.
    ''' </summary>
    Private Sub CutItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutItem.Click, ExitButton.Click
        Me.Close()
    End Sub

End Class
