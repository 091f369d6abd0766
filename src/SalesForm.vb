' Shows sale records in a grid whose query is joined from three pieces, strSQL_Main, strSQL_Filter
' and strSQL_Sort, and opens the entry, payment, print and setup dialogs from menu items and
' buttons. Each filter control rebuilds strSQL_Filter whole and reloads through fn_LoadGrid.
' Edits, prints and payment changes reload and reselect the id saved in _selectedId. Print
' handlers hand the selected ids to DatabaseModule through SelectedIds and ReportName before
' calling ShowReport. Option Compare Text makes the string = and < comparisons in this file
' case-insensitive.
Option Compare Text

Imports App.Strings

Public Class SalesForm
    ''' <summary>
    ''' First piece of every grid query, set once in SalesForm_Load with DatabaseModule.PageSize
    ''' inserted inside it.
    ''' </summary>
    Private strSQL_Main As String
    ''' <summary>
    ''' Middle piece of the grid query. It is Nothing until a filter handler runs, and VB's &amp;
    ''' treats a Nothing string as empty, so the query is then just main plus sort. Each handler
    ''' overwrites it completely, so only the most recently changed filter control is applied.
    ''' </summary>
    Private strSQL_Filter As String
    ''' <summary>
    ''' Last piece of the grid query, set once in SalesForm_Load and not changed anywhere else in
    ''' this class.
    ''' </summary>
    Private strSQL_Sort As String
    ''' <summary>
    ''' Holds the text "3". It is passed to SaleEntryForm._transactionType for both new and existing
    ''' sales.
    ''' </summary>
    Private strTransaction_Type As String = CStr(3)
    ''' <summary>
    ''' Id of the row that fn_LoadGrid reselects when called with True. The print handlers and the
    ''' payment cell handler store the current row's id here before they reload.
    ''' </summary>
    Friend _selectedId As String
    ''' <summary>
    ''' Scratch table reused by the delete and print handlers for their existence checks; each of
    ''' them overwrites it.
    ''' </summary>
    Private dtDataTable As DataTable
    ''' <summary>
    ''' False until the first Resize, which sets it to True so the size cap is applied only once.
    ''' </summary>
    Private blnFirstTime As Boolean

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Runs the message loop on SalesForm's default instance, so the window shown is the same
    ''' object that the name SalesForm refers to on this thread.
    ''' </summary>
    <STAThread()>
    Public Shared Sub StartApplication()
        Application.Run(SalesForm)
    End Sub

    ''' <summary>
    ''' SalesForm_Load also calls this handler directly when DatabaseModule.UserName matches the
    ''' GetString102 value, so the settings dialog can open at start-up.
    ''' </summary>
    Private Sub MnuSettingGeneral_Click(sender As Object, e As EventArgs) Handles MnuSettingGeneral.Click
        BusinessSetupForm.ShowDialog()
        ' DataSaved must be read before Dispose. Settings reload only when the dialog asks
        ' for it.
        If BusinessSetupForm.DataSaved Then
            AppSettings.Get_Company_Details()
        End If
        BusinessSetupForm.Dispose()
    End Sub

    Private Sub MnuReportSetting_Click(sender As Object, e As EventArgs) Handles MnuReportSetting.Click
        DlgReportSetting.ShowDialog()
        DlgReportSetting.Dispose()
    End Sub

    Private Sub mnuFormat_Code_Click(sender As Object, e As EventArgs) Handles mnuFormat_Code.Click
        ' Both values are set on the default DlgMaster instance before ShowDialog, so they are in
        ' place when the dialog opens.
        DlgMaster.MasterType = CStr(3)
        DlgMaster.MasterName = StringTable.CachedString782()
        DlgMaster.ShowDialog()
        DlgMaster.Dispose()
    End Sub

    Private Sub MnuCustomer_Click(sender As Object, e As EventArgs) Handles MnuCustomer.Click
        ' The dialogs here are default form instances. After Dispose, the next reference creates a
        ' fresh instance, which is why flags such as _pickMode and _showAdvanced are set before
        ' every ShowDialog and not once.
        CustomerListForm._pickMode = False
        CustomerListForm.ShowDialog()
        CustomerListForm.Dispose()
    End Sub

    Private Sub MnuProduct_Click(sender As Object, e As EventArgs) Handles MnuProduct.Click
        ProductListForm._pickMode = False
        ProductListForm.ShowDialog()
        ProductListForm.Dispose()
    End Sub

    Private Sub MnuBackup_Click(sender As Object, e As EventArgs) Handles MnuBackup.Click
        ' Backup and restore open the same BackupForm. Only _showAdvanced differs: True here and
        ' False for restore.
        BackupForm._showAdvanced = True
        BackupForm.ShowDialog()
        BackupForm.Dispose()
    End Sub

    Private Sub MnuRestore_Click(sender As Object, e As EventArgs) Handles MnuRestore.Click
        BackupForm._showAdvanced = False
        BackupForm.ShowDialog()
        BackupForm.Dispose()
    End Sub

    Private Sub MnuReset_Click(sender As Object, e As EventArgs) Handles MnuReset.Click
        ' Two Yes answers are needed in a row. No at either prompt returns with nothing changed.
        If MsgBox(StringTable.CachedString783(), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, StringTable.GetString93()) = MsgBoxResult.Yes Then
            If MsgBox(StringTable.CachedString784(), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' The backup dialog opens in advanced mode before ResetDatabase runs.
                BackupForm._showAdvanced = True
                BackupForm.ShowDialog()
                BackupForm.Dispose()
                DatabaseSetup.ResetDatabase()
                MsgBox(StringTable.CachedString785(), MsgBoxStyle.Information, StringTable.GetString90())
                ' Restart closes the application and starts a new instance. ExitThread then ends
                ' this thread's message loop.
                Application.Restart()
                Application.ExitThread()
            End If
        End If
    End Sub

    Private Sub MnuContactUs_Click(sender As Object, e As EventArgs) Handles MnuContactUs.Click
        ExpiryNoticeForm.ShowDialog()
        ExpiryNoticeForm.Dispose()
    End Sub

    Private Sub MnuTutorial_Click(sender As Object, e As EventArgs) Handles MnuTutorial.Click
        TutorialForm.ShowDialog()
        TutorialForm.Dispose()
    End Sub

    Private Sub MnuAbout_Click(sender As Object, e As EventArgs) Handles MnuAbout.Click
        AboutForm.ShowDialog()
        AboutForm.Dispose()
    End Sub

    Private Sub MnuSpecialUpdate_Click(sender As Object, e As EventArgs) Handles MnuSpecialUpdate.Click
        ' True makes CheckAndReload go on to the update check when no version notice was shown.
        ' Start-up passes False.
        CheckAndReload(True)
    End Sub

    ''' <summary>
    ''' Handles both the menu item and the toolbar button. The id is set to the GetString102 value
    ''' and _isExistingSale to False, so the entry form opens without an existing sale.
    ''' </summary>
    Private Sub MnuNew_Click(sender As Object, e As EventArgs) Handles MnuNew.Click, BtnNew.Click
        SaleEntryForm._transactionType = strTransaction_Type
        SaleEntryForm._currentSaleId = StringTable.GetString102()
        SaleEntryForm._isExistingSale = False
        SaleEntryForm.ShowDialog()
        ' The grid reloads only when the entry form reports a save. fn_LoadGrid(True) then
        ' reselects whatever id _selectedId holds.
        If SaleEntryForm._saleSaved Then
            fn_LoadGrid(True)
        End If
        SaleEntryForm.Dispose()
    End Sub

    Private Sub MnuEdit_Click(sender As Object, e As EventArgs) Handles MnuEdit.Click, BtnEdit.Click
        ' Double-click, Enter and the filter-box shortcut all route here, so they also do nothing
        ' while BtnEdit is disabled or the grid is empty.
        If Grid.Rows.Count <> 0 And BtnEdit.Enabled Then
            SaleEntryForm._transactionType = strTransaction_Type
            ' The id comes from the current row's GetString680 column. GetSelectedIds, delete and
            ' SelectRowByValue use the same column.
            SaleEntryForm._currentSaleId = Grid(StringTable.GetString680(), Grid.CurrentRow.Index).Value.ToString()
            SaleEntryForm._isExistingSale = True
            SaleEntryForm.ShowDialog()
            If SaleEntryForm._saleSaved Then
                fn_LoadGrid(True)
            End If
            SaleEntryForm.Dispose()
        End If
    End Sub

    Private Sub MnuDelete_Click(sender As Object, e As EventArgs) Handles MnuDelete.Click, BtnDelete.Click
        If Grid.Rows.Count <> 0 And BtnDelete.Enabled Then
            ' A lookup with the current row's id runs first. When it returns no rows, a message is
            ' shown and nothing is deleted.
            Dim strSQL As String = StringTable.CachedString786() & Grid(StringTable.GetString680(), Grid.CurrentRow.Index).Value.ToString()
            dtDataTable = DatabaseModule.LoadTable(strSQL)
            If dtDataTable.Rows.Count = 0 Then
                MsgBox(StringTable.CachedString787(), MsgBoxStyle.Information, StringTable.GetString90())
                Exit Sub
            End If
            ' OrElse skips the prompt when MnuDeleteConfirmation is unchecked. With it checked,
            ' any answer other than No deletes. The prompt text puts the row's GetString683 value
            ' between two string-table pieces.
            If Not MnuDeleteConfirmation.Checked OrElse MsgBox(StringTable.CachedString788() & Grid(StringTable.GetString683(), Grid.CurrentRow.Index).Value.ToString() & StringTable.GetString164(), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, StringTable.GetString93()) <> MsgBoxResult.No Then
                DatabaseModule.ExecuteCommand(StringTable.CachedString789() & Grid(StringTable.GetString680(), Grid.CurrentRow.Index).Value.ToString())
                ' The row is removed from the grid directly, so the list is not queried again
                ' after a delete.
                Grid.Rows.Remove(Grid.CurrentRow)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds one string from all selected rows, in SelectedRows order: the first id follows
    ''' CachedString790 and each later id follows CachedString791. Ids 7 then 9 give
    ''' CachedString790, 7, CachedString791, 9 joined together. With no row selected, the result
    ''' stays the GetString102 value.
    ''' </summary>
    Private Function GetSelectedIds() As String
        Dim strIds As String = StringTable.GetString102()
        Dim row As DataGridViewRow
        For Each row In Grid.SelectedRows
            If strIds = StringTable.GetString102() Then
                strIds = StringTable.CachedString790() & row.Cells(StringTable.GetString680()).Value.ToString()
            Else
                strIds = strIds & StringTable.CachedString791() & row.Cells(StringTable.GetString680()).Value.ToString()
            End If
        Next
        Return strIds
    End Function

    ''' <summary>
    ''' bytType 0 picks the CachedString797 template and 1 picks the CachedString798 one, whose
    ''' existence also decides whether MnuPrintDoCustom1 is visible. Any other value leaves
    ''' strTemplate at its starting GetString102 value.
    ''' </summary>
    Private Sub PrintDeliveryOrder(ByVal bytType As Byte)
        Dim strSQL As String
        Dim strTemplate As String = StringTable.GetString102()
        If Grid.Rows.Count <> 0 Then
            ' SelectedIds carries this id list into the existence check, the report query and the
            ' update run after printing. All three must see the same selection.
            DatabaseModule.SelectedIds = GetSelectedIds()
            strSQL = StringTable.CachedString792() & DatabaseModule.SelectedIds
            ' The id list is checked first. An empty result shows a message and stops before
            ' anything is printed.
            dtDataTable = DatabaseModule.LoadTable(strSQL)
            If dtDataTable.Rows.Count = 0 Then
                MsgBox(StringTable.CachedString793(), MsgBoxStyle.Information, StringTable.GetString90())
                Exit Sub
            End If
            DatabaseModule.ReportName = StringTable.CachedString794()
            strSQL = StringTable.CachedString795() & DatabaseModule.SelectedIds & StringTable.CachedString796()
            Select Case bytType
                Case 0
                    strTemplate = Application.StartupPath & StringTable.CachedString797()
                Case 1
                    strTemplate = Application.StartupPath & StringTable.CachedString798()
            End Select
            ' The follow-up command and the reload run only when ShowReport returns True. On
            ' False, the grid and its selection stay as they are.
            If DatabaseModule.ShowReport(strTemplate, strSQL, Nothing) Then
                strSQL = StringTable.CachedString799() & DatabaseModule.SelectedIds
                DatabaseModule.ExecuteCommand(strSQL)
                ' The current id is saved before the reload so fn_LoadGrid can select the
                ' same row again.
                _selectedId = Grid(StringTable.GetString680(), Grid.CurrentRow.Index).Value.ToString()
                fn_LoadGrid(True)
            End If
        End If
    End Sub

    Private Sub MnuPrintDo_Click(sender As Object, e As EventArgs) Handles MnuPrintDo.Click
        PrintDeliveryOrder(0)
    End Sub

    Private Sub MnuPrintDoCustom1_Click(sender As Object, e As EventArgs) Handles MnuPrintDoCustom1.Click
        PrintDeliveryOrder(1)
    End Sub

    ''' <summary>
    ''' bytType 0 to 3 picks one of four template files. Types 2 and 3 use the files whose existence
    ''' shows MnuPrintInvoice1 and mnuPrint_Invoice2 at start-up.
    ''' </summary>
    Private Sub PrintInvoice(ByVal bytType As Byte)
        Dim strSQL As String
        Dim strTemplate As String = StringTable.GetString102()
        If Grid.Rows.Count <> 0 Then
            DatabaseModule.SelectedIds = GetSelectedIds()
            strSQL = StringTable.CachedString792() & DatabaseModule.SelectedIds
            dtDataTable = DatabaseModule.LoadTable(strSQL)
            If dtDataTable.Rows.Count = 0 Then
                MsgBox(StringTable.CachedString800(), MsgBoxStyle.Information, StringTable.GetString90())
                Exit Sub
            End If
            DatabaseModule.ReportName = StringTable.CachedString801()
            strSQL = StringTable.CachedString802() & DatabaseModule.SelectedIds & StringTable.GetString335()
            Select Case bytType
                Case 0
                    strTemplate = Application.StartupPath & StringTable.CachedString803()
                Case 1
                    strTemplate = Application.StartupPath & StringTable.CachedString804()
                Case 2
                    strTemplate = Application.StartupPath & StringTable.CachedString805()
                Case 3
                    strTemplate = Application.StartupPath & StringTable.CachedString806()
            End Select
            ' The chosen type is stored before printing, so BtnPrint repeats it next time even
            ' when ShowReport returns False.
            ConfigFile.WriteValue(StringTable.CachedString807(), bytType.ToString())
            If DatabaseModule.ShowReport(strTemplate, strSQL, Nothing) Then
                ' Only a successful print runs this command for the selected ids, then reloads and
                ' reselects the current row.
                DatabaseModule.ExecuteCommand(StringTable.CachedString808() & DatabaseModule.SelectedIds)
                _selectedId = Grid(StringTable.GetString680(), Grid.CurrentRow.Index).Value.ToString()
                fn_LoadGrid(True)
            End If
        End If
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        ' Repeats the invoice layout last stored by PrintInvoice. A stored value matching
        ' GetString102 gives layout 0, and a stored "2" gives PrintInvoice(2). Text that CByte
        ' cannot turn into a value from 0 to 255 raises an exception here.
        Dim strLastType As String = ConfigFile.ReadValue(StringTable.CachedString807())
        If strLastType = StringTable.GetString102() Then
            PrintInvoice(0)
            Exit Sub
        End If
        PrintInvoice(CByte(strLastType))
    End Sub

    Private Sub MnuPrintInvoice_Click(sender As Object, e As EventArgs) Handles MnuPrintInvoice.Click
        PrintInvoice(0)
    End Sub

    Private Sub MnuPrintInvoiceDiscount_Click(sender As Object, e As EventArgs) Handles MnuPrintInvoiceDiscount.Click
        PrintInvoice(1)
    End Sub

    Private Sub MnuPrintInvoice1_Click(sender As Object, e As EventArgs) Handles MnuPrintInvoice1.Click
        PrintInvoice(2)
    End Sub

    Private Sub mnuPrint_Invoice2_Click(sender As Object, e As EventArgs) Handles mnuPrint_Invoice2.Click
        PrintInvoice(3)
    End Sub

    ''' <summary>
    ''' Uses the same existence check and message as invoices. After a successful print it only
    ''' reloads; no follow-up command runs.
    ''' </summary>
    Private Sub MnuPrintReceipt_Click(sender As Object, e As EventArgs) Handles MnuPrintReceipt.Click
        If Grid.Rows.Count <> 0 Then
            DatabaseModule.SelectedIds = GetSelectedIds()
            Dim strSQL As String = StringTable.CachedString792() & DatabaseModule.SelectedIds
            dtDataTable = DatabaseModule.LoadTable(strSQL)
            If dtDataTable.Rows.Count = 0 Then
                MsgBox(StringTable.CachedString800(), MsgBoxStyle.Information, StringTable.GetString90())
                Exit Sub
            End If
            DatabaseModule.ReportName = StringTable.CachedString809()
            strSQL = StringTable.CachedString810() & DatabaseModule.SelectedIds & StringTable.GetString358()
            If DatabaseModule.ShowReport(Application.StartupPath & StringTable.CachedString811(), strSQL, Nothing) Then
                _selectedId = Grid(StringTable.GetString680(), Grid.CurrentRow.Index).Value.ToString()
                fn_LoadGrid(True)
            End If
        End If
    End Sub

    Private Sub Panel1_SizeChanged(sender As Object, e As EventArgs) Handles Panel1.SizeChanged
        ' The grid takes the panel's height minus TxtName and the status strip, plus one. A
        ' 500-pixel panel with a 20-pixel TxtName and a 22-pixel strip gives 500 - 20 - 22 + 1 =
        ' 459.
        Grid.Height = Panel1.Height - TxtName.Height - StatusStrip1.Height + 1
    End Sub

    ''' <summary>
    ''' As an Async Sub, it runs synchronously up to the first Await that has not finished, then
    ''' returns, so callers continue without waiting. With forceReload False, it stops after the
    ''' version notice check.
    ''' </summary>
    Private Async Sub CheckAndReload(ByVal forceReload As Boolean)
        Dim blnNoticeShown As Boolean = Await UpdateService.CheckVersionNoticeAsync()
        If Not blnNoticeShown AndAlso forceReload Then
            Dim blnUpToDate As Boolean = Await UpdateService.CheckForUpdateAsync(DatabaseModule.CustomerName, DatabaseModule.IsUpdatePending)
            ' SpecialUpdateCodeForm appears only when no notice was shown, the check was forced
            ' and CheckForUpdateAsync returned False.
            If Not blnUpToDate Then
                SpecialUpdateCodeForm.ShowDialog()
                SpecialUpdateCodeForm.Dispose()
            End If
        End If
    End Sub

    Private Sub SalesForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Called before DatabaseModule.Initialize. With False, CheckAndReload stops after the
        ' version notice and never reads CustomerName or IsUpdatePending.
        CheckAndReload(False)
        Dim strTitle As String = StringTable.CachedString812() & My.Application.Info.Version.ToString()
        DatabaseModule.Initialize()
        If DatabaseModule.LicenseKey < StringTable.CachedString813() Then
            DatabaseModule.ExecuteCommand(StringTable.CachedString814())
        End If
        ' The settings dialog opens here, before the title below reads UserName.
        If DatabaseModule.UserName = StringTable.GetString102() Then
            MnuSettingGeneral_Click(sender, e)
        End If
        MnuAbout.Text = StringTable.CachedString815() & Application.ProductName
        Me.Text = Application.ProductName & strTitle & StringTable.CachedString816() & DatabaseModule.UserName & StringTable.CachedString817() & Format(DatabaseModule.ExpiryDate, DatabaseModule.DateFormat) & StringTable.GetString318()
        ' The flag is set from ten days before expiry. With expiry on the 20th it is set from the
        ' 11th on. SalesForm_Shown shows AboutForm when it is set.
        If DatabaseModule.ExpiryDate.AddDays(-10) < Today Then
            DatabaseModule.IsUpdatePending = True
        End If
        ' Each optional print item is shown only when its template file exists in the executable's
        ' folder. The paths match those opened for delivery type 1 and invoice types 2 and 3.
        MnuPrintDoCustom1.Visible = My.Computer.FileSystem.FileExists(Application.StartupPath & StringTable.CachedString798())
        MnuPrintInvoice1.Visible = My.Computer.FileSystem.FileExists(Application.StartupPath & StringTable.CachedString805())
        mnuPrint_Invoice2.Visible = My.Computer.FileSystem.FileExists(Application.StartupPath & StringTable.CachedString806())

        ' With AutoGenerateColumns off, the grid shows only its designed columns, so fields of the
        ' loaded table without a matching column stay hidden.
        Grid.AutoGenerateColumns = False
        ' The two date columns take their format from DateFormat and the four amount columns from
        ' CurrencyFormat. The title's expiry date also uses DateFormat.
        Grid.Columns(StringTable.GetString682()).DefaultCellStyle.Format = DatabaseModule.DateFormat
        Grid.Columns(StringTable.GetString698()).DefaultCellStyle.Format = DatabaseModule.DateFormat
        Grid.Columns(StringTable.GetString687()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat
        Grid.Columns(StringTable.GetString689()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat
        Grid.Columns(StringTable.GetString691()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat
        Grid.Columns(StringTable.GetString693()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat

        ' PageSize goes between two fixed pieces of the main query. The sort piece is also set
        ' here, before any load runs.
        strSQL_Main = StringTable.CachedString818() & DatabaseModule.PageSize.ToString() & StringTable.CachedString819()
        strSQL_Sort = StringTable.CachedString820()
        ' The first grid load comes from the ValueChanged this assignment raises, which sets the
        ' month filter. DateTimePicker raises ValueChanged only on a real change, so on the 17th
        ' the picker moves to the 1st and fires. If it already holds the 1st, no load happens
        ' here.
        DtDate.Value = DateSerial(Today.Year, Today.Month, 1)

        ' The labels are filled only when that load produced rows.
        If Grid.Rows.Count <> 0 Then
            fn_RefreshLabel()
        End If

    End Sub

    Private Sub SalesForm_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The first Resize fixes MaximumSize to the current width and the working-area height of
        ' the screen the form is on. Later resizes leave it unchanged.
        If blnFirstTime = False Then
            Me.MaximumSize = New Size(Me.Width, Screen.FromRectangle(Me.Bounds).WorkingArea.Size.Height)
            blnFirstTime = True
        End If
    End Sub

    Private Async Sub SalesForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The update check is awaited before IsUpdatePending is read, and its Boolean result is
        ' discarded. The flag may already be True from the ten-day expiry test in SalesForm_Load.
        Await UpdateService.CheckForUpdateAsync(DatabaseModule.CustomerName, DatabaseModule.IsUpdatePending)
        If DatabaseModule.IsUpdatePending Then
            AboutForm.ShowDialog()
            AboutForm.Dispose()
        End If
        ' When the stored GetString49 setting differs from GetString50, the disclaimer is shown.
        ' Afterwards the Help menu is opened with MnuTutorial selected.
        If ConfigFile.ReadValue(StringTable.GetString49()) <> StringTable.GetString50() Then
            MnuHelp.Select()
            DisclaimerForm.ShowDialog()
            DisclaimerForm.Dispose()
            MnuHelp.ShowDropDown()
            MnuTutorial.Select()
        End If
    End Sub

    Private Sub fn_LoadGrid(ByVal blnIs_Refresh_Data_Needed As Boolean)
        ' The query joins the three pieces in order (main, filter, sort), and each load replaces
        ' the grid's DataSource.
        Grid.DataSource = DatabaseModule.LoadTable(strSQL_Main & strSQL_Filter & strSQL_Sort)

        ' An empty result clears both date labels and skips reselection.
        If Grid.Rows.Count = 0 Then
            LblDateModified.Text = StringTable.GetString102()
            LblDateCreated.Text = StringTable.GetString102()
            Exit Sub
        End If
        ' True reselects _selectedId through SelectRowByValue and refreshes the labels. Filter
        ' changes and Refresh pass False, leaving the grid's default selection.
        If blnIs_Refresh_Data_Needed Then
            DatabaseModule.SelectRowByValue(Grid, StringTable.GetString680(), _selectedId)
            fn_RefreshLabel()
        End If

    End Sub

    Private Sub fn_RefreshLabel()
        AppSettings.UpdateLabels(Grid, LblDateCreated, LblDateModified)
    End Sub

    Private Sub Grid_SelectionChanged(sender As Object, e As EventArgs) Handles Grid.SelectionChanged
        If Grid.SelectedRows.Count > 0 Then
            fn_RefreshLabel()
        End If
    End Sub

    Private Sub Grid_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid.CellDoubleClick
        ' MnuEdit_Click checks the row count again and also requires BtnEdit.Enabled.
        If Grid.RowCount > 0 Then
            MnuEdit_Click(sender, e)
        End If
    End Sub

    Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs) Handles Grid.KeyDown
        If e.KeyCode = Keys.Enter Then
            MnuEdit_Click(sender, e)
        End If
    End Sub

    Private Sub MnuDeleteConfirmation_Click(sender As Object, e As EventArgs) Handles MnuDeleteConfirmation.Click
        ' Flips the check mark. MnuDelete_Click reads it to decide whether to ask before deleting.
        If MnuDeleteConfirmation.Checked Then
            MnuDeleteConfirmation.Checked = False
        Else
            MnuDeleteConfirmation.Checked = True
        End If
    End Sub

    Private Sub MnuRefresh_Click(sender As Object, e As EventArgs) Handles MnuRefresh.Click
        ' Reloads with the current filter, without reselection.
        fn_LoadGrid(False)
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Close()
    End Sub

    Private Sub Grid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid.CellContentClick
        ' Only clicks in the GetString698 column act. It is one of the two columns formatted with
        ' DateFormat.
        If Grid.Columns(e.ColumnIndex).Name = StringTable.GetString698() Then
            _selectedId = Grid(StringTable.GetString680(), Grid.CurrentRow.Index).Value.ToString()
            Dim strSQL As String = StringTable.CachedString821() & _selectedId
            Dim dtSale As DataTable = DatabaseModule.LoadTable(strSQL)
            If dtSale.Rows.Count > 0 Then
                ' A CachedString822 value of 0 allows the payment edit; any other value shows the
                ' CachedString824 message instead. A lookup with no rows does nothing.
                If CInt(dtSale.Rows(0)(StringTable.CachedString822())) = 0 Then
                    Dim drSale As DataRow
                    Dim dtModified As Date = CDate(dtSale.Rows(0)(StringTable.GetString701()))
                    ' The dialog is filled from the row. A null GetString698 value clears chkPaid;
                    ' otherwise chkPaid is checked and dtDate gets that date.
                    If IsDBNull(dtSale.Rows(0)(StringTable.GetString698())) Then
                        PaymentEntryForm.chkPaid.Checked = False
                    Else
                        PaymentEntryForm.chkPaid.Checked = True
                        PaymentEntryForm.dtDate.Value = CDate(dtSale.Rows(0)(StringTable.GetString698()))
                    End If
                    PaymentEntryForm.txtDescription.Text = dtSale.Rows(0)(StringTable.GetString700()).ToString()
                    PaymentEntryForm.ShowDialog()
                    If PaymentEntryForm._confirmed Then
                        ' After this -1 call, each path makes a matching 1 call: either at the
                        ' conflict exit or after SaveTable on success.
                        RecordUpdater.TryUpdateRecord(_selectedId, 4, -1)
                        ' The schema is reloaded and the row read again, so the conflict check and
                        ' the save work on current data.
                        DatabaseModule.ReloadSchema()
                        dtSale = DatabaseModule.LoadTable(strSQL)
                        drSale = dtSale.Rows(0)
                        ' DateModified is compared with the value read before the dialog opened.
                        ' If another save changed the row meanwhile, the edit is dropped, the
                        ' record is restored with the matching 1 call and a message is shown.
                        If CDate(drSale(StringTable.GetString701())) <> dtModified Then
                            RecordUpdater.TryUpdateRecord(_selectedId, 4, 1)
                            PaymentEntryForm.Dispose()
                            MsgBox(StringTable.CachedString823(), MsgBoxStyle.Information, StringTable.GetString90())
                            Exit Sub
                        End If
                        If PaymentEntryForm.chkPaid.Checked Then
                            drSale(StringTable.GetString698()) = PaymentEntryForm.dtDate.Value
                        Else
                            ' An unchecked box writes DBNull, which the next open reads back as an
                            ' unchecked chkPaid.
                            drSale(StringTable.GetString698()) = DBNull.Value
                        End If
                        drSale(StringTable.GetString700()) = PaymentEntryForm.txtDescription.Text
                        ' DateModified is set to GetCurrentTime, so another edit that read the old
                        ' value sees a mismatch when it tries to save.
                        drSale(StringTable.GetString701()) = DatabaseModule.GetCurrentTime()
                        DatabaseModule.SaveTable(dtSale)
                        RecordUpdater.TryUpdateRecord(_selectedId, 4, 1)
                        fn_LoadGrid(True)
                    End If
                    ' The dialog is disposed whether or not it was confirmed. The conflict path
                    ' disposes it itself before leaving.
                    PaymentEntryForm.Dispose()
                    Exit Sub
                End If
                MsgBox(StringTable.CachedString824(), MsgBoxStyle.Information, StringTable.GetString90())
            End If
        End If
    End Sub

    Private Sub DtDate_ValueChanged(sender As Object, e As EventArgs) Handles DtDate.ValueChanged
        ' The month filter joins CachedString825, MinimalSearchingDate formatted with
        ' GetString326, the month and the year. CStr writes the month without a leading zero, so
        ' March is 3, not 03. Every other filter starts with the same first two parts.
        strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString826() & CStr(DtDate.Value.Month) & StringTable.CachedString827() & CStr(DtDate.Value.Year)
        fn_LoadGrid(False)
    End Sub

    Private Sub Filter_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtName.KeyDown, TxtCode.KeyDown, TxtSaleValue.KeyDown, TxtSaleVatTotal.KeyDown
        ' When HandleGridKey returns True for the pressed key, the current row opens through
        ' MnuEdit_Click.
        If DatabaseModule.HandleGridKey(e.KeyCode, Me, False, Grid) Then
            MnuEdit_Click(sender, e)
        End If
    End Sub

    Private Sub TxtCode_TextChanged(sender As Object, e As EventArgs) Handles TxtCode.TextChanged
        ' Clearing the box restores the month filter by calling DtDate_ValueChanged directly.
        If TxtCode.Text = StringTable.GetString102() Then
            Me.DtDate_ValueChanged(sender, e)
        Else
            ' Replace starts at the first character, replaces every occurrence (count -1) and
            ' ignores case. It turns each GetString309 in the text into GetString310, and the
            ' result is wrapped between CachedString828 and GetString311. The month is not part of
            ' this filter.
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString828() & Replace(TxtCode.Text, StringTable.GetString309(), StringTable.GetString310(), 1, -1, CompareMethod.Text) & StringTable.GetString311()
            fn_LoadGrid(False)
        End If

    End Sub

    Private Sub TxtName_TextChanged(sender As Object, e As EventArgs) Handles TxtName.TextChanged
        If TxtName.Text = StringTable.GetString102() Then
            Me.DtDate_ValueChanged(sender, e)
        Else
            ' Same replacement and wrapping as the code box, with CachedString829.
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString829() & Replace(TxtName.Text, StringTable.GetString309(), StringTable.GetString310(), 1, -1, CompareMethod.Text) & StringTable.GetString311()
            fn_LoadGrid(False)
        End If

    End Sub

    Private Sub CboStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboStatus.SelectedIndexChanged
        If CboStatus.SelectedIndex = 0 Then
            Me.DtDate_ValueChanged(sender, e)
            Exit Sub
        End If

        ' Index 0 restores the month filter. Index n puts n - 1 into the filter, so the third
        ' entry, index 2, gives 1.
        strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString830() & CStr(CboStatus.SelectedIndex - 1)
        fn_LoadGrid(False)
    End Sub

    Private Sub TxtSaleValue_TextChanged(sender As Object, e As EventArgs) Handles TxtSaleValue.TextChanged
        ' Empty or non-numeric text falls back to the month filter, so only numeric text reaches
        ' the query, written as the sale save writes a price: no group separators, one decimal
        ' mark.
        If TxtSaleValue.Text = StringTable.GetString102() Or Not IsNumeric(TxtSaleValue.Text) Then
            Me.DtDate_ValueChanged(sender, e)
        Else
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString831() & Replace(CDec(TxtSaleValue.Text).ToString, StringTable.GetString306(), StringTable.GetString553())
            fn_LoadGrid(False)
        End If
    End Sub

    Private Sub TxtSaleVatTotal_TextChanged(sender As Object, e As EventArgs) Handles TxtSaleVatTotal.TextChanged
        ' Same numeric handling as TxtSaleValue, with CachedString832.
        If TxtSaleVatTotal.Text = StringTable.GetString102() Or Not IsNumeric(TxtSaleVatTotal.Text) Then
            Me.DtDate_ValueChanged(sender, e)
        Else
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString832() & Replace(CDec(TxtSaleVatTotal.Text).ToString, StringTable.GetString306(), StringTable.GetString553())
            fn_LoadGrid(False)
        End If
    End Sub

    Private Sub TxtReceiptDescription_TextChanged(sender As Object, e As EventArgs) Handles TxtReceiptDescription.TextChanged
        If TxtReceiptDescription.Text = StringTable.GetString102() Then
            Me.DtDate_ValueChanged(sender, e)
        Else
            ' Same replacement and wrapping as the code and name boxes, with CachedString833.
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString833() & Replace(TxtReceiptDescription.Text, StringTable.GetString309(), StringTable.GetString310(), 1, -1, CompareMethod.Text) & StringTable.GetString311()
            fn_LoadGrid(False)
        End If
    End Sub

    Private Sub MnuPurge_Click(sender As Object, e As EventArgs) Handles MnuPurge.Click
        YearEndSourceForm.ShowDialog()
        YearEndSourceForm.Dispose()
    End Sub

    Private Sub MnuReport_Click(sender As Object, e As EventArgs) Handles MnuReport.Click
        ReportForm.ShowDialog()
        ReportForm.Dispose()
    End Sub

    Private Sub ChkPrinted_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPrinted.CheckedChanged
        ' Each check box switches between two fixed filters, one for checked and one for
        ' unchecked. The chosen one replaces whatever filter was active, so the month picker's
        ' value no longer applies.
        If ChkPrinted.Checked Then
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString834()
        Else
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString835()
        End If
        fn_LoadGrid(False)
    End Sub

    Private Sub ChkDoPrinted_CheckedChanged(sender As Object, e As EventArgs) Handles ChkDoPrinted.CheckedChanged
        ' Same two-state pattern as ChkPrinted, with CachedString836 and CachedString837.
        If ChkDoPrinted.Checked Then
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString836()
        Else
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString837()
        End If
        fn_LoadGrid(False)
    End Sub

    Private Sub ChkPaid_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPaid.CheckedChanged
        ' Same two-state pattern, with CachedString838 and CachedString839.
        If ChkPaid.Checked Then
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString838()
        Else
            strSQL_Filter = StringTable.CachedString825() & AppSettings.MinimalSearchingDate.ToString(StringTable.GetString326()) & StringTable.CachedString839()
        End If
        fn_LoadGrid(False)
    End Sub
End Class
