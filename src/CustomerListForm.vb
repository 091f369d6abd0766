Option Compare Text

Imports App.Strings

Public Class CustomerListForm

    Private WhereClause As String
    Private SearchValue As String
    Private OrderValue As String

    Friend _pickMode As Boolean
    Friend _selectedId As String
    Friend _selectedName As String
    Friend _pendingText As String

    Private HasMaximized As Boolean

    Private Sub NewMenu_Click(sender As System.Object, e As System.EventArgs) Handles NewMenu.Click, NewButton.Click

        My.Forms.CustomerEditForm._customerCode = StringTable.GetString102()
        My.Forms.CustomerEditForm._isEditing = False
        My.Forms.CustomerEditForm.ShowDialog()
        If My.Forms.CustomerEditForm._saved = True Then UpdateGrid(True)
        My.Forms.CustomerEditForm.Dispose()

    End Sub

    Private Sub EditMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditMenuItem.Click, EditButton.Click

        ' The button check also covers the routes that call this handler directly (double-click,
        ' Enter and the filter boxes' key handler), so disabling EditButton blocks editing from
        ' every route.
        If CustomerGrid.Rows.Count <> 0 And EditButton.Enabled = True Then

            ' The editor receives the current row's value from the column named by GetString271,
            ' which is the same column that GetSelectedIds, deletion and row reselection use as
            ' the row key.
            My.Forms.CustomerEditForm._customerCode = CustomerGrid.Item(StringTable.GetString271(), CustomerGrid.CurrentRow.Index).Value.ToString
            My.Forms.CustomerEditForm._isEditing = True
            My.Forms.CustomerEditForm.ShowDialog()
            If My.Forms.CustomerEditForm._saved = True Then UpdateGrid(True)
            ' Disposing the My.Forms default instance means the next access through
            ' My.Forms.CustomerEditForm creates a fresh form. Without this, _saved and the other
            ' fields would carry over from the previous dialog.
            My.Forms.CustomerEditForm.Dispose()

        End If

    End Sub

    ' Delete in a filter box edits its text; elsewhere it is the delete menu's shortcut.
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' Returning False lets the TextBox receive Delete itself.
        If keyData = Keys.Delete AndAlso TypeOf ActiveControl Is TextBox Then Return False
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub DeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteItem.Click, DeleteButton.Click

        If CustomerGrid.Rows.Count <> 0 And DeleteButton.Enabled = True Then
            ' A delete only goes ahead when the lookup query built from CachedString1031 and the
            ' row key returns no rows. If it returns any row, a message shows the row's
            ' GetString272 column and the method stops without deleting.
            If Not DatabaseModule.LoadTable(StringTable.CachedString1031() & CustomerGrid.Item(StringTable.GetString271(), CustomerGrid.CurrentRow.Index).Value.ToString).Rows.Count = 0 Then
                MsgBox(StringTable.CachedString1032() & CustomerGrid.Item(StringTable.GetString272(), CustomerGrid.CurrentRow.Index).Value.ToString & StringTable.CachedString1033(), MsgBoxStyle.Information, StringTable.GetString90())
                Exit Sub
            End If
            ' The confirmation prompt only appears while DeleteConfirmItem is checked. When it is
            ' unchecked, the row is deleted without asking.
            If DeleteConfirmItem.Checked = True Then
                If MsgBox(StringTable.CachedString1034() & CustomerGrid.Item(StringTable.GetString272(), CustomerGrid.CurrentRow.Index).Value.ToString() & StringTable.GetString164(), MsgBoxStyle.YesNo + MsgBoxStyle.Question, StringTable.GetString93()) = MsgBoxResult.No Then Exit Sub
            End If
            DatabaseModule.ExecuteCommand(StringTable.CachedString1035() & CustomerGrid.Item(StringTable.GetString271(), CustomerGrid.CurrentRow.Index).Value.ToString())
            ' The deleted row is removed from the grid directly, without reloading through
            ' UpdateGrid, so the current search and scroll position are kept.
            CustomerGrid.Rows.Remove(CustomerGrid.CurrentRow)
        End If

    End Sub

    ''' <summary>
    ''' FileType 0 picks the standard report file and 1 the custom one. Any other value leaves
    ''' ReportPath at its starting value.
    ''' </summary>
    Private Sub PrintReceivable(ByVal FileType As Byte)

        Dim Criteria As String
        Dim ReportPath As String = StringTable.GetString102()

        DatabaseModule.SelectedIds = GetSelectedIds()
        ' GetSelectedIds returns its starting value when no rows are selected, so with an empty
        ' selection nothing is printed and the stored file type is left unchanged.
        If DatabaseModule.SelectedIds <> StringTable.GetString102() Then
            DatabaseModule.ReportPeriod = StringTable.GetString370() & Format(Now, StringTable.GetString371())
            DatabaseModule.ReportName = StringTable.CachedString1036()
            ' The joined id list is wrapped in GetString322 and GetString318 before being placed
            ' between CachedString1037 and GetString358. For example, ids a and b become
            ' GetString322 & GetString319 & a & GetString320 & b & GetString318.
            DatabaseModule.SelectedIds = StringTable.GetString322() & DatabaseModule.SelectedIds & StringTable.GetString318()
            Criteria = StringTable.CachedString1037() & DatabaseModule.SelectedIds & StringTable.GetString358()

            Select Case FileType
                Case 0
                    ReportPath = Application.StartupPath & StringTable.CachedString1038()
                Case 1
                    ReportPath = Application.StartupPath & StringTable.CachedString1039()
            End Select

            If DatabaseModule.ShowReport(ReportPath, Criteria, Nothing) Then
                ' The file type is saved only when ShowReport returns True, so PrintButton repeats
                ' the last report choice that was shown.
                ConfigFile.WriteValue(StringTable.CachedString1040(), FileType.ToString)
            End If
        End If

    End Sub

    Private Sub PrintReceivableMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintReceivableMenu.Click

        PrintReceivable(0)

    End Sub

    Private Sub PrintCustomReceivableMenu_Click(sender As System.Object, e As System.EventArgs) Handles PrintCustomReceivableMenu.Click

        PrintReceivable(1)

    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click

        ' The saved value is text, and passing it to PrintReceivable converts it to Byte
        ' implicitly. When no value has been saved yet, the standard report (0) is used.
        Dim FilePrintType As String = ConfigFile.ReadValue(StringTable.CachedString1040())

        If Not FilePrintType = StringTable.GetString102() Then
            PrintReceivable(FilePrintType)
        Else
            PrintReceivable(0)
        End If

    End Sub

    ''' <summary>
    ''' Unlike PrintReceivable, this method sets no ReportPeriod, applies no empty-selection check
    ''' and saves no file type, so PrintButton never repeats a label choice.
    ''' </summary>
    Private Sub PrintLabel(ByVal FileType As Byte)

        Dim Criteria As String
        Dim ReportPath As String = StringTable.GetString102()

        DatabaseModule.SelectedIds = GetSelectedIds()
        Criteria = StringTable.CachedString1041() & DatabaseModule.SelectedIds & StringTable.GetString301()

        Select Case FileType
            Case 0
                ReportPath = Application.StartupPath & StringTable.CachedString1042()
            Case 1
                ReportPath = Application.StartupPath & StringTable.CachedString1043()
        End Select

        DatabaseModule.ReportName = StringTable.CachedString1044()
        DatabaseModule.ShowReport(ReportPath, Criteria, Nothing)

    End Sub

    Private Sub PrintLabelMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintLabelMenu.Click

        PrintLabel(0)

    End Sub

    Private Sub PrintCustomLabelMenu_Click(sender As System.Object, e As System.EventArgs) Handles PrintCustomLabelMenu.Click

        PrintLabel(1)

    End Sub

    ''' <summary>
    ''' The key column of every selected row is joined: the first key is preceded by GetString319
    ''' and each later key by GetString320. For example, selecting rows x, y and z gives
    ''' GetString319 &amp; x &amp; GetString320 &amp; y &amp; GetString320 &amp; z.
    ''' </summary>
    Private Function GetSelectedIds() As String

        Dim Criteria As String = StringTable.GetString102()
        Dim Row As DataGridViewRow

        For Each Row In CustomerGrid.SelectedRows
            If Criteria = StringTable.GetString102() Then
                Criteria = StringTable.GetString319() & Row.Cells(StringTable.GetString271()).Value.ToString
            Else
                Criteria &= StringTable.GetString320() & Row.Cells(StringTable.GetString271()).Value.ToString
            End If
        Next

        Return Criteria

    End Function

    Private Sub ExitItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitItem.Click, ExitButton.Click

        Me.Close()

    End Sub

    Private Sub FilterPanel_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterPanel.SizeChanged

        ' The grid takes the panel height less the NameBox height, plus one. For example, a
        ' 400-pixel panel and a 20-pixel box give a 381-pixel grid.
        CustomerGrid.Height = FilterPanel.Height - NameBox.Height + 1

    End Sub

    Private Sub CustomerListForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' A caller reads _selectedId and _selectedName after the form closes. They come from
        ' CurrentRow, not from SelectedRows, and when nothing is selected _selectedId is set to
        ' GetString50 instead.
        If CustomerGrid.SelectedRows.Count > 0 Then
            _selectedId = CustomerGrid.Item(StringTable.GetString271(), CustomerGrid.CurrentRow.Index).Value.ToString
            _selectedName = CustomerGrid.Item(StringTable.GetString272(), CustomerGrid.CurrentRow.Index).Value.ToString
        Else
            _selectedId = StringTable.GetString50()
        End If

    End Sub

    Private Sub CustomerListForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Application.ProductName & StringTable.CachedString1045()
        ' The custom report menus appear only if their files exist. These are the same paths that
        ' case 1 of PrintReceivable and PrintLabel opens.
        PrintCustomReceivableMenu.Visible = My.Computer.FileSystem.FileExists(Application.StartupPath & StringTable.CachedString1039())
        PrintCustomLabelMenu.Visible = My.Computer.FileSystem.FileExists(Application.StartupPath & StringTable.CachedString1043())

        ' With column generation turned off, only the designer-defined columns are shown, so the
        ' formats set below apply to named columns that must already exist.
        CustomerGrid.AutoGenerateColumns = False
        CustomerGrid.Columns.Item(StringTable.CachedString1016()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat
        CustomerGrid.Columns.Item(StringTable.CachedString1018()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat
        CustomerGrid.Columns.Item(StringTable.CachedString1020()).DefaultCellStyle.Format = StringTable.CachedString1046()

        ' UpdateGrid concatenates WhereClause, then SearchValue, then OrderValue, so these three
        ' fields must be set before the first load. PageSize is embedded into the fixed base
        ' clause at this point.
        WhereClause = StringTable.CachedString818() & DatabaseModule.PageSize.ToString & StringTable.CachedString1047()
        OrderValue = StringTable.GetString301()
        SearchValue = StringTable.GetString102()
        UpdateGrid(False)

        ' In pick mode a caller can preset _selectedId, and the matching row is then selected once
        ' the first load finishes.
        If _pickMode And _selectedId <> StringTable.GetString102() Then
            DatabaseModule.SelectRowByValue(CustomerGrid, StringTable.GetString271(), _selectedId)
        End If

    End Sub

    Private Sub CustomerListForm_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize

        ' This runs only on the first Resize. The maximum width is locked to the width at that
        ' moment, and the maximum height to the working area of the screen holding the form. For
        ' example, an 800-pixel-wide form on a screen with a 1040-pixel working area is capped at
        ' 800×1040.
        If HasMaximized = False Then
            Me.MaximumSize = New Size(Me.Width, Screen.FromRectangle(Me.Bounds).WorkingArea.Size.Height)
            HasMaximized = True
        End If

    End Sub

    ''' <summary>
    ''' Every call re-queries the database and replaces the DataSource. When FindLastID is True and
    ''' rows came back, the row whose key matches _selectedId is selected again.
    ''' </summary>
    Private Sub UpdateGrid(ByVal FindLastID As Boolean)

        CustomerGrid.DataSource = DatabaseModule.LoadTable(WhereClause & SearchValue & OrderValue)

        If Not CustomerGrid.Rows.Count = 0 Then
            If FindLastID = True Then
                DatabaseModule.SelectRowByValue(CustomerGrid, StringTable.GetString271(), _selectedId)
            End If
        End If

    End Sub

    Private Sub CustomerGrid_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerGrid.SelectionChanged

    End Sub

    Private Sub CustomerGrid_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomerGrid.CellDoubleClick

        If CustomerGrid.RowCount > 0 Then
            ' In pick mode, closing the form hands the current row back through FormClosing.
            ' Otherwise the editor opens.
            If _pickMode Then
                Me.Close()
            Else
                EditMenuItem_Click(sender, e)
            End If
        End If

    End Sub

    Private Sub CustomerGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CustomerGrid.KeyDown

        If e.KeyCode = Keys.Enter Then
            If _pickMode Then
                Me.Close()
            Else
                EditMenuItem_Click(sender, e)
            End If
        End If

    End Sub

    Private Sub SearchBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NameBox.KeyDown, ContactBox.KeyDown

        ' HandleGridKey is given the key, this form, the pick-mode flag and the grid. The editor
        ' opens only when it returns True.
        If DatabaseModule.HandleGridKey(e.KeyCode, Me, _pickMode, CustomerGrid) Then
            EditMenuItem_Click(sender, e)
        End If

    End Sub

    Private Sub NameBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameBox.TextChanged

        ' Each filter box overwrites SearchValue, so only the box typed in last filters the list.
        ' Occurrences of GetString309 in the text are replaced with GetString310 before the text
        ' is wrapped in CachedString1048 and GetString311, and every keystroke triggers a new
        ' query.
        SearchValue = StringTable.CachedString1048() & Replace(NameBox.Text, StringTable.GetString309(), StringTable.GetString310(), , , CompareMethod.Text) & StringTable.GetString311()

        UpdateGrid(False)

    End Sub

    Private Sub ContactBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactBox.TextChanged

        SearchValue = StringTable.CachedString1049() & Replace(ContactBox.Text, StringTable.GetString309(), StringTable.GetString310(), , , CompareMethod.Text) & StringTable.GetString311()

        UpdateGrid(False)

    End Sub

    Private Sub PhoneBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PhoneBox.TextChanged

        ' PhoneBox builds the same kind of filter with CachedString1050, but it is not wired to
        ' SearchBox_KeyDown, so keys typed in it do not reach HandleGridKey.
        SearchValue = StringTable.CachedString1050() & Replace(PhoneBox.Text, StringTable.GetString309(), StringTable.GetString310(), , , CompareMethod.Text) & StringTable.GetString311()
        UpdateGrid(False)

    End Sub

    Private Sub DeleteConfirmItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteConfirmItem.Click

        ' The checked state is toggled by hand here, and DeleteItem_Click reads it on each delete.
        If DeleteConfirmItem.Checked = True Then
            DeleteConfirmItem.Checked = False
        Else
            DeleteConfirmItem.Checked = True
        End If

    End Sub

    Private Sub RefreshItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshItem.Click

        ' Refreshing keeps the current WhereClause, SearchValue and OrderValue, but does not
        ' reselect the previous row.
        UpdateGrid(False)

    End Sub

End Class
