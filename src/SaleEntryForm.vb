' Edits one sale, made of a header with customer, dates, totals and tax plus a grid of product
' lines, and writes both to the database in one transaction. Form_Load sets display formats.
' Form_Shown then loads the code-numbering format for _transactionType and either fills defaults
' for a new sale or reads the stored one through LoadSale. Grid edits and picker dialogs keep each
' line total current and call UpdateTotals, which sums the lines and passes on to RecalculateTax,
' so every edit flows down to the tax and grand totals. btnOK_Click checks the inputs, re-checks
' credit and open invoices, guards against duplicate codes and concurrent changes, then saves
' header and lines and reports back through _saleSaved. Option Compare Text makes every = and <>
' between strings here case-insensitive.
Option Compare Text

Imports App.Strings

Public Class SaleEntryForm

    ''' <summary>
    ''' Callers set _currentSaleId and _transactionType before showing the form. _saleSaved and the id
    ''' written back on success tell them the outcome.
    ''' </summary>
    Friend _currentSaleId, _transactionType As String
    ''' <summary>
    ''' _isExistingSale is decided in Form_Shown from _currentSaleId and chooses between the insert
    ''' path and the update path in btnOK_Click.
    ''' </summary>
    Friend _isExistingSale, _saleSaved As Boolean

    ''' <summary>
    ''' _rowCount is the number of real grid lines, without the new-row placeholder. UpdateTotals
    ''' refreshes it, and btnOK_Click relies on that refresh before it loops over the lines.
    ''' _lastNumber is part of the numbering state handed to TemplateHelpers.
    ''' </summary>
    Dim _rowCount, _lastNumber As Integer
    ''' <summary>
    ''' Last-updated stamp read in LoadSale. btnOK_Click compares it with the stored row and refuses
    ''' the update when the two differ.
    ''' </summary>
    Dim _lastUpdated As DateTime
    ''' <summary>
    ''' True only between CellBeginEdit and CellEndEdit, so the product-code lookup in
    ''' CellValidating runs for a cell the user actually edited, not for one merely left.
    ''' </summary>
    Dim _isEditing As Boolean
    Dim _sql As String
    ''' <summary>
    ''' _table is shared by the format menu, LoadSale and the save, and each of them reloads it. Its
    ''' contents are only meaningful right after the load that set it.
    ''' </summary>
    Dim _table As DataTable
    ''' <summary>
    ''' Numbering state for the sale code. LoadCodeFormat passes these fields to TemplateHelpers,
    ''' and FormatDatedLabel and SaveNumberedEntry take the same fields, so LoadCodeFormat must run
    ''' first, as Form_Shown does.
    ''' </summary>
    Dim _formatId, _codeTemplate, _numberFormat, _codePrefix, _codeSuffix As String

    Private Sub GenerateSaleCode()

        Dim found As Boolean = False

        Dim attempts As Integer = 0
        While found = False
            txtSale_Code.Text = _codePrefix & Format(_lastNumber + 1, _numberFormat) & _codeSuffix

            _sql = StringTable.GetString1181() & Replace(txtSale_Code.Text, "'", "''") & StringTable.GetString309()
            _table = DatabaseModule.LoadTable(_sql)
            If _table.Rows.Count = 0 Then
                found = True
            Else
                _lastNumber = _lastNumber + 1
                attempts = attempts + 1
                If attempts > 10 Then
                    MsgBox(StringTable.GetString1182(), MsgBoxStyle.Information, StringTable.GetString90())
                    Exit Sub
                End If
            End If
        End While
    End Sub

    ''' <summary>
    ''' The menu is rebuilt on every press, so it always lists the formats currently stored for
    ''' _transactionType. Each item's Tag holds the format id.
    ''' </summary>
    Private Sub btnCode_Format_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCode_Format.MouseDown
        Dim sql As String
        Dim formatMenu As New System.Windows.Forms.ContextMenuStrip
        sql = StringTable.GetString206() & _transactionType & StringTable.GetString1183()
        _table = DatabaseModule.LoadTable(sql)
        For i As Integer = 0 To _table.Rows.Count - 1
            Dim itm As System.Windows.Forms.ToolStripItem = _
            formatMenu.Items.Add(_table.Rows(i).Item(StringTable.GetString178()).ToString & StringTable.GetString1184() & _table.Rows(i).Item(StringTable.GetString180()).ToString)
            itm.Tag = _table.Rows(i).Item(StringTable.GetString210()).ToString
            AddHandler itm.Click, AddressOf FormatMenuItem_Click
        Next
        ' The menu opens at the mouse position, measured relative to the button.
        formatMenu.Show(btnCode_Format, e.Location)
    End Sub

    Private Sub FormatMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim tsmi As System.Windows.Forms.ToolStripMenuItem = CType(sender, System.Windows.Forms.ToolStripMenuItem)
        ' CInt then CStr turns the Tag text into a plain integer string; a Tag that is not an
        ' integer throws here.
        _formatId = CStr(CInt(tsmi.Tag))
        LoadCodeFormat(_formatId)
    End Sub

    Private Sub LoadCodeFormat(ByVal formatId As String)
        ' Hands the format id, the sale date and the code box to TemplateHelpers.LoadNumberedEntry
        ' along with the numbering fields. Choosing another format from the menu reruns this with
        ' the new id.
        TemplateHelpers.LoadNumberedEntry(_transactionType, formatId, _codeTemplate, _numberFormat, _lastNumber, dtSale_Date.Value, _codePrefix, _codeSuffix, txtSale_Code.Text)
    End Sub

#Region "Form"
    Public Sub LoadSale()

        ' The query yields one row per sale line, and each row also carries the header columns:
        ' header fields are read from row 0 and grid lines from every row. A result with no rows
        ' makes Rows(0) throw.
        _sql = StringTable.GetString1185() & _currentSaleId & StringTable.GetString1186()

        _table = DatabaseModule.LoadTable(_sql)
        txtSale_Code.Text = _table.Rows(0)(StringTable.GetString683()).ToString
        dtSale_Date.Value = CDate(_table.Rows(0)(StringTable.GetString682()))
        cboStatus.SelectedIndex = CInt(_table.Rows(0)(StringTable.CachedString822()))
        TxtDue_Day.Value = CInt(_table.Rows(0)(StringTable.CachedString1000()))
        btnCustomer_ID.Tag = _table.Rows(0)(StringTable.GetString271()).ToString
        txtCustomer_Name.Text = _table.Rows(0)(StringTable.GetString272()).ToString
        txtDelivery_Address.Text = _table.Rows(0)(StringTable.GetString1187()).ToString
        txtCustomer_PO.Text = _table.Rows(0)(StringTable.GetString1188()).ToString
        txtSubTotal.Value = CDec(_table.Rows(0)(StringTable.GetString1189()))
        TxtAdditional_Discount.Value = CDec(_table.Rows(0)(StringTable.GetString1190()))
        TxtSale_Total.Value = CDec(_table.Rows(0)(StringTable.GetString1191()))
        TxtVAT.Value = CDec(_table.Rows(0)(StringTable.CachedString982()))
        chkTax_Included.Checked = CBool(_table.Rows(0)(StringTable.GetString1192()))
        txtDP_SO.Value = CDec(_table.Rows(0)(StringTable.GetString693()))
        txtSale_Note.Text = _table.Rows(0)(StringTable.CachedString975()).ToString
        txtTax_Note.Text = _table.Rows(0)(StringTable.GetString1193()).ToString
        ' A paid date locks the sale: OK is disabled, and the paid date and its label are shown.
        If Not IsDBNull(_table.Rows(0)(StringTable.GetString698())) Then
            btnOK.Enabled = False
            dtPaid_Date.Value = CDate(_table.Rows(0)(StringTable.GetString698()))
            dtPaid_Date.Visible = True
            lblPaid.Visible = True
        End If

        _lastUpdated = CDate(_table.Rows(0)(StringTable.GetString701()))

        ' The grid is cleared first so that a reload, as btnOK_Click does after a concurrency
        ' conflict, does not append the lines twice.
        Grid.Rows.Clear()
        For i As Integer = 0 To _table.Rows.Count - 1
            Grid.Rows.Add()
            Grid.Item(StringTable.GetString258(), i).Value = _table.Rows(i)(StringTable.GetString258())
            Grid.Item(StringTable.GetString259(), i).Value = _table.Rows(i)(StringTable.GetString259())
            Grid.Item(StringTable.GetString1128(), i).Value = _table.Rows(i)(StringTable.GetString1128())
            Grid.Item(StringTable.GetString1129(), i).Value = _table.Rows(i)(StringTable.GetString1129())
            Grid.Item(StringTable.CachedString1002(), i).Value = _table.Rows(i)(StringTable.CachedString1002())
            Grid.Item(StringTable.GetString1131(), i).Value = _table.Rows(i)(StringTable.GetString1131())
            Grid.Item(StringTable.GetString1133(), i).Value = _table.Rows(i)(StringTable.GetString1133())
            Grid.Item(StringTable.GetString1135(), i).Value = _table.Rows(i)(StringTable.GetString1135())
            Grid.Item(StringTable.GetString1136(), i).Value = _table.Rows(i)(StringTable.GetString1136())
        Next

        ' True recomputes the subtotal from the grid lines; the total and tax figures then follow
        ' from it.
        UpdateTotals(True)

        ' A sale dated before AppSettings.StartDate can be viewed but not saved.
        If dtSale_Date.Value < AppSettings.StartDate Then
            btnOK.Enabled = False
        End If
    End Sub
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' The default format for _transactionType is loaded for new and existing sales alike, so
        ' _formatId and the numbering fields are set before a save or a duplicate-code reload uses
        ' them.
        _formatId = TemplateHelpers.ResolveValue(_transactionType)
        LoadCodeFormat(_formatId)

        ' A _currentSaleId equal to GetString102 marks a new sale, which takes its defaults from
        ' AppSettings instead of a database load.
        If _currentSaleId = StringTable.GetString102() Then
            _isExistingSale = False
            cboStatus.SelectedIndex = 0
            txtSale_Note.Text = AppSettings.SaleNote
            TxtVAT.Value = AppSettings.DefaultVat
            chkTax_Included.Checked = AppSettings.SalePriceTaxIncluded
        Else
            ' _isExistingSale must be True before LoadSale sets the date; otherwise
            ' dtSale_Date_ValueChanged would rebuild the stored code from that date.
            _isExistingSale = True
            LoadSale()
        End If
    End Sub
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = System.Windows.Forms.Application.ProductName & StringTable.GetString1194()
        ' Reset on each load, so a caller sees True only when this showing of the form saved.
        _saleSaved = False

        Grid.AutoGenerateColumns = False
        Grid.Columns(StringTable.GetString1129()).DefaultCellStyle.Format = DatabaseModule.QuantityFormat
        Grid.Columns(StringTable.GetString1131()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat
        Grid.Columns(StringTable.GetString1133()).DefaultCellStyle.Format = AppSettings.DiscountFormat
        ' Exactly one of the two discount columns is visible: the factor column when
        ' UseDiscountPercent is True, the per-unit discount price column otherwise.
        Grid.Columns(StringTable.GetString1133()).Visible = AppSettings.UseDiscountPercent
        Grid.Columns(StringTable.GetString1135()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat
        Grid.Columns(StringTable.GetString1135()).Visible = Not AppSettings.UseDiscountPercent
        Grid.Columns(StringTable.GetString1136()).DefaultCellStyle.Format = DatabaseModule.CurrencyFormat

        dtSale_Date.CustomFormat = DatabaseModule.DateFormat

        TxtDue_Day.DisplayFormat = StringTable.CachedString1046()
        txtSubTotal.DisplayFormat = DatabaseModule.CurrencyFormat
        TxtAdditional_Discount.DisplayFormat = DatabaseModule.CurrencyFormat
        TxtSale_Total.DisplayFormat = DatabaseModule.CurrencyFormat
        TxtVAT.DisplayFormat = AppSettings.VatFormat
        TxtSale_Value.DisplayFormat = DatabaseModule.CurrencyFormat
        TxtVAT_Total.DisplayFormat = DatabaseModule.CurrencyFormat
        TxtSale_VAT_Total.DisplayFormat = DatabaseModule.CurrencyFormat
        txtDP_SO.DisplayFormat = DatabaseModule.CurrencyFormat
    End Sub
    Private Sub dtSale_Date_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtSale_Date.ValueChanged
        ' Only new sales take their code from the date and numbering fields; the code of a stored
        ' sale is never rebuilt when its date changes.
        If _isExistingSale = False Then 'saat BARU dibuat
            TemplateHelpers.FormatDatedLabel(_codeTemplate, _numberFormat, dtSale_Date.Value, _codePrefix, _codeSuffix, _lastNumber, txtSale_Code.Text)
        End If
    End Sub

    Private Sub btnCustomer_ID_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCustomer_ID.Click

        ' The current customer id goes into the picker, and after the dialog the same field
        ' carries the choice back.
        My.Forms.CustomerListForm._selectedId = CStr(btnCustomer_ID.Tag)
        My.Forms.CustomerListForm._pickMode = True
        My.Forms.CustomerListForm.ShowDialog()
        Dim message As String
        ' The customer fields reload only when the dialog leaves _selectedId different from GetString50.
        If My.Forms.CustomerListForm._selectedId <> StringTable.GetString50() Then
            btnCustomer_ID.Tag = My.Forms.CustomerListForm._selectedId
            AppSettings.LoadCustomerDueDay(My.Forms.CustomerListForm._selectedId, txtCustomer_Name.Text, txtDelivery_Address.Text, StringTable.GetString102(), TxtDue_Day.Value)
        End If
        ' Disposing here makes the next My.Forms access create a new picker instead of reusing
        ' this one's state.
        My.Forms.CustomerListForm.Dispose()

        ' These checks only warn; the chosen customer stays. Both checks run again inside the save
        ' transaction. With no customer chosen there is nothing to check.
        If btnCustomer_ID.Tag.ToString = StringTable.GetString50() Then Exit Sub
        message = StringTable.GetString102()
        ' The amount checked is the current grand total including tax, so lines already entered
        ' count toward the limit.
        If Not CheckCreditLimit(btnCustomer_ID.Tag.ToString, TxtSale_VAT_Total.Value, message) Then
            MsgBox(message, MsgBoxStyle.Information, StringTable.GetString90())
            Exit Sub
        End If

        If Not CheckOpenInvoices(btnCustomer_ID.Tag.ToString, message) Then
            MsgBox(message, MsgBoxStyle.Information, StringTable.GetString90())
            Exit Sub
        End If

    End Sub

    Private Sub Grid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid.CellContentClick
        Dim unitPrice As Decimal
        Dim unitName As String = StringTable.GetString102()
        Dim discountValue, discountPrice As Decimal
        ' Only clicks on the picker button column (GetString1127) are handled; clicks on other
        ' cells are ignored.
        If Grid.Columns(e.ColumnIndex).Name = StringTable.GetString1127() Then
            ' For an existing line the picker receives that line's product id; the placeholder row
            ' has none yet.
            If Not Grid.CurrentRow.IsNewRow Then My.Forms.ProductListForm._selectedId = Grid.Item(StringTable.GetString258(), Grid.CurrentRow.Index).Value.ToString
            My.Forms.ProductListForm._pickMode = True
            My.Forms.ProductListForm.ShowDialog()
            ' Picking on the placeholder row first turns it into a real line, with quantity 1 so
            ' that the line total is not zero.
            If Grid.CurrentRow.IsNewRow Then
                Grid.Rows.Add()
                DatabaseModule.MoveUp(Grid)
                Grid.Item(StringTable.GetString1129(), Grid.CurrentRow.Index).Value = 1
            End If
            Grid.Item(StringTable.GetString258(), Grid.CurrentRow.Index).Value = My.Forms.ProductListForm._selectedId
            Grid.Item(StringTable.GetString259(), Grid.CurrentRow.Index).Value = My.Forms.ProductListForm._selectedCode
            Grid.Item(StringTable.GetString1128(), Grid.CurrentRow.Index).Value = My.Forms.ProductListForm._selectedName
            My.Forms.ProductListForm.Dispose()

            Dim productId As String = Grid.Item(StringTable.GetString258(), Grid.CurrentRow.Index).Value.ToString
            Dim productCode As String = StringTable.GetString102()
            Dim description As String = StringTable.GetString102()
            ' The unit, price and both discount values written below come from LoadSaleDetails for
            ' the chosen product.
            AppSettings.LoadSaleDetails(productId, productCode, description, unitName, unitPrice, discountValue, discountPrice)
            Grid.Item(StringTable.CachedString1002(), Grid.CurrentRow.Index).Value = unitName
            Grid.Item(StringTable.GetString1131(), Grid.CurrentRow.Index).Value = unitPrice
            Grid.Item(StringTable.GetString1133(), Grid.CurrentRow.Index).Value = discountValue
            Grid.Item(StringTable.GetString1135(), Grid.CurrentRow.Index).Value = discountPrice

            ' The line total is quantity times the price less the per-unit discount price. For
            ' example, qty 2, price 50 and discount price 5 give 2 × 45 = 90.
            Grid.Item(StringTable.GetString1136(), Grid.CurrentRow.Index).Value = CDec(Grid.Item(StringTable.GetString1129(), Grid.CurrentRow.Index).Value) * (CDec(Grid.Item(StringTable.GetString1131(), Grid.CurrentRow.Index).Value) - CDec(Grid.Item(StringTable.GetString1135(), Grid.CurrentRow.Index).Value))

            UpdateTotals(True)
        End If
    End Sub

    Private Sub Grid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' The placeholder row cannot be removed, so Delete does nothing there.
            If Grid.CurrentRow.Index <> Grid.NewRowIndex Then
                Grid.Rows.Remove(Grid.CurrentRow)
                UpdateTotals(True)
            End If
        End If
    End Sub

    Private Sub Grid_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles Grid.CellValidating
        Dim productId As String
        Dim productCode As String = StringTable.GetString102()
        Dim description As String = StringTable.GetString102()
        Dim unitName As String = StringTable.GetString102()
        Dim unitPrice, discountValue, discountPrice As Decimal

        Select Case Grid.Columns(e.ColumnIndex).Name
            ' Non-numeric text in these columns cancels validation, which keeps the user in the
            ' cell until the value is fixed.
            Case StringTable.GetString1129(), StringTable.GetString1131(), StringTable.GetString1133(), StringTable.GetString1135()
                If Not IsNumeric(e.FormattedValue.ToString) Then
                    ' The discount factor column also accepts text whose last character is not
                    ' numeric when everything before it is, such as 12.5 followed by one symbol.
                    ' CellEndEdit then converts such text with ParseCents. Empty text is refused.
                    If Grid.Columns(e.ColumnIndex).Name = StringTable.GetString1133() Then
                        If e.FormattedValue.ToString.Length = 0 OrElse Not IsNumeric(Microsoft.VisualBasic.Strings.Left(e.FormattedValue.ToString, e.FormattedValue.ToString.Length - 1)) Then
                            e.Cancel = True : Exit Sub
                        End If
                    Else
                        e.Cancel = True : Exit Sub
                    End If
                End If
            Case StringTable.GetString259()
                ' Typing a product code looks up the product and fills the whole line. When the
                ' lookup returns GetString102, the edit is cancelled.
                If _isEditing Then
                    productId = AppSettings.ReadSingleValue(e.FormattedValue.ToString)
                    If productId = StringTable.GetString102() Then e.Cancel = True : Exit Sub

                    AppSettings.LoadSaleDetails(productId, productCode, description, unitName, unitPrice, discountValue, discountPrice)
                    Grid.Item(StringTable.GetString258(), Grid.CurrentRow.Index).Value = productId
                    Grid.Item(StringTable.GetString259(), Grid.CurrentRow.Index).Value = productCode
                    Grid.Item(StringTable.GetString1128(), Grid.CurrentRow.Index).Value = description
                    ' A line with no quantity gets 1; an existing quantity is kept when only the
                    ' product changes.
                    If IsDBNull(Grid.Item(StringTable.GetString1129(), Grid.CurrentRow.Index).Value) Or IsNothing(Grid.Item(StringTable.GetString1129(), Grid.CurrentRow.Index).Value) Then
                        Grid.Item(StringTable.GetString1129(), Grid.CurrentRow.Index).Value = 1
                    End If
                    Grid.Item(StringTable.CachedString1002(), Grid.CurrentRow.Index).Value = unitName
                    Grid.Item(StringTable.GetString1131(), Grid.CurrentRow.Index).Value = unitPrice
                    Grid.Item(StringTable.GetString1133(), Grid.CurrentRow.Index).Value = discountValue
                    Grid.Item(StringTable.GetString1135(), Grid.CurrentRow.Index).Value = discountPrice
                End If
        End Select
    End Sub

    Private Sub Grid_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles Grid.CellBeginEdit
        _isEditing = True
    End Sub

    Private Sub Grid_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid.CellEndEdit
        Dim cellnama As String = Grid.Columns(e.ColumnIndex).Name
        Select Case cellnama
            ' Each edited numeric cell is stored back as Decimal, so later CDec calls and sums
            ' work on numbers instead of text.
            Case StringTable.GetString1129() : Grid.Item(StringTable.GetString1129(), Grid.CurrentRow.Index).Value = CDec(Grid.Item(StringTable.GetString1129(), Grid.CurrentRow.Index).Value)
            Case StringTable.GetString1131() : Grid.Item(StringTable.GetString1131(), Grid.CurrentRow.Index).Value = CDec(Grid.Item(StringTable.GetString1131(), Grid.CurrentRow.Index).Value)
            Case StringTable.GetString1133()
                If IsNumeric(Grid.Item(StringTable.GetString1133(), Grid.CurrentRow.Index).Value) Then
                    Grid.Item(StringTable.GetString1133(), Grid.CurrentRow.Index).Value = CDec(Grid.Item(StringTable.GetString1133(), Grid.CurrentRow.Index).Value)
                Else
                    Grid.Item(StringTable.GetString1133(), Grid.CurrentRow.Index).Value = DatabaseModule.ParseCents(Grid.Item(StringTable.GetString1133(), Grid.CurrentRow.Index).Value)
                End If
                ' Editing the factor recomputes the per-unit discount price as price × factor; for
                ' example, price 50 and factor 0.1 give 5.
                Grid.Item(StringTable.GetString1135(), Grid.CurrentRow.Index).Value = CDec(Grid.Item(StringTable.GetString1131(), Grid.CurrentRow.Index).Value) * CDec(Grid.Item(StringTable.GetString1133(), Grid.CurrentRow.Index).Value)
            Case StringTable.GetString1135()
                Grid.Item(StringTable.GetString1135(), Grid.CurrentRow.Index).Value = CDec(Grid.Item(StringTable.GetString1135(), Grid.CurrentRow.Index).Value)
        End Select

        ' Every edit, whichever column it is in, recomputes this line's total and then the form
        ' totals.
        Grid.Item(StringTable.GetString1136(), Grid.CurrentRow.Index).Value = CDec(Grid.Item(StringTable.GetString1129(), Grid.CurrentRow.Index).Value) * (CDec(Grid.Item(StringTable.GetString1131(), Grid.CurrentRow.Index).Value) - CDec(Grid.Item(StringTable.GetString1135(), Grid.CurrentRow.Index).Value))
        UpdateTotals(True)

        ' Cleared last, so the code lookup in CellValidating is active only while an edit is open.
        _isEditing = False
    End Sub
    Private Sub Grid_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles Grid.CellPainting
        ' Only body cells of the column at index 1 are custom-drawn: the normal cell is painted
        ' first, then the image is centred on top of it.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = 1 Then
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)

            Dim img As System.Drawing.Image = ImageResources.ez()
            Dim imgWidth As Integer = img.Width
            Dim imgHeight As Integer = img.Height
            ' Centring example: a cell 100 pixels wide with a 16-pixel image puts the image 42
            ' pixels from the cell's left edge.
            Dim imgLeft As Double = e.CellBounds.Left + (e.CellBounds.Width - imgWidth) / 2.0
            Dim imgTop As Double = e.CellBounds.Top + (e.CellBounds.Height - imgHeight) / 2.0

            e.Graphics.DrawImage(img, New Rectangle(CInt(imgLeft), CInt(imgTop), imgWidth, imgHeight))

            ' Handled stops the grid from painting the cell again over the image.
            e.Handled = True
        End If
    End Sub

    Private Sub cboStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        ' Lines can be edited only while the status is the first entry; any other status locks the
        ' grid.
        If cboStatus.SelectedIndex = 0 Then
            Grid.Enabled = True
        Else
            Grid.Enabled = False
        End If
    End Sub

    Private Sub TxtAdditional_Discount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtAdditional_Discount.Validated
        ' False keeps the subtotal as it is and only reapplies the additional discount and tax.
        UpdateTotals(False)
    End Sub
    Private Sub TxtSale_Total_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSale_Total.Validated
        ' A total above the subtotal is lowered to the subtotal before the totals are
        ' recalculated.
        If TxtSale_Total.Value > txtSubTotal.Value Then
            TxtSale_Total.Value = txtSubTotal.Value
        End If
        UpdateTotals(False)
    End Sub
    Private Sub TxtVAT_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtVAT.Validated
        RecalculateTax()
    End Sub

    Private Sub chkTax_Included_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTax_Included.CheckedChanged
        RecalculateTax()
    End Sub

    Private Sub UpdateTotals(ByVal recalcGrid As Boolean)

        ' With AllowUserToAddRows on, the last grid row is the empty placeholder and is not
        ' counted: three lines give RowCount 4 and _rowCount 3.
        If Grid.AllowUserToAddRows = True Then
            _rowCount = Grid.RowCount - 1
        Else
            _rowCount = Grid.RowCount
        End If

        If recalcGrid = True Then
            Dim total As Decimal
            For i As Integer = 0 To _rowCount - 1
                total += CDec(Grid.Item(StringTable.GetString1136(), i).Value)
            Next
            txtSubTotal.Value = total
        End If

        ' The sale total is the subtotal less the additional discount; for example, subtotal 200
        ' and discount 20 give 180.
        TxtSale_Total.Value = txtSubTotal.Value - TxtAdditional_Discount.Value

        RecalculateTax()

    End Sub
    Private Sub RecalculateTax()

        ' With tax included, the total is split into net and VAT, treating TxtVAT as a fraction.
        ' For example, total 110 and VAT 0.1 give net 100 and VAT 10, and the grand total stays
        ' 110.
        If chkTax_Included.Checked Then
            TxtSale_Value.Value = TxtSale_Total.Value / (1 + TxtVAT.Value)
            TxtVAT_Total.Value = TxtSale_Total.Value - TxtSale_Value.Value
            TxtSale_VAT_Total.Value = TxtSale_Total.Value
        Else
            ' With tax excluded, VAT is added on top: total 100 and VAT 0.1 give VAT 10 and a
            ' grand total of 110.
            TxtSale_Value.Value = TxtSale_Total.Value
            TxtVAT_Total.Value = TxtSale_Total.Value * TxtVAT.Value
            TxtSale_VAT_Total.Value = TxtSale_Total.Value + TxtVAT_Total.Value
        End If

    End Sub

#End Region


    ''' <summary>
    ''' Returns False and sets message when the customer's balance plus amount would pass the stored
    ''' credit limit. The message is left unchanged when the check passes.
    ''' </summary>
    Private Function CheckCreditLimit(ByVal customerId As String, ByVal amount As Decimal, ByRef message As String) As Boolean
        Dim dt As DataTable = DatabaseModule.LoadTable(StringTable.GetString1195() & customerId)
        ' A limit of zero or less turns the check off.
        If CDec(dt.Rows(0)(StringTable.CachedString1018())) > 0 Then
            ' Example: limit 1000, balance 800 and amount 300 give 1100 > 1000, so the check
            ' fails.
            If CDec(dt.Rows(0)(StringTable.CachedString1016())) + amount > CDec(dt.Rows(0)(StringTable.CachedString1018())) Then
                message = StringTable.GetString1196() & dt.Rows(0)(StringTable.GetString272()).ToString & StringTable.GetString1197()
                Return False
            End If
        End If
        Return True
    End Function

    Private Function CheckOpenInvoices(ByVal customerId As String, ByRef message As String) As Boolean
        Dim invoiceList As String = StringTable.GetString102()
        ' For a new sale, _currentSaleId is set to GetString50 before it goes into the query. It
        ' is replaced by the real id once the sale is saved.
        If _isExistingSale = False Then _currentSaleId = StringTable.GetString50()
        Dim dt As DataTable
        dt = DatabaseModule.LoadTable(StringTable.GetString1198() & _currentSaleId & StringTable.GetString1199() & customerId)

        Dim openCount As Integer = dt.Rows.Count

        If openCount > 0 Then

            ' The allowed count is read from the first row. Reaching it fails, not only exceeding
            ' it: a maximum of 3 with 3 open invoices returns False and lists all 3 codes.
            Dim max_no_faktur As Integer = CInt(dt.Rows(0)(StringTable.CachedString1020()))

            If openCount >= max_no_faktur Then
                For i As Integer = 0 To openCount - 1
                    If invoiceList = StringTable.GetString102() Then
                        invoiceList = dt.Rows(i).Item(StringTable.GetString683()).ToString
                    Else
                        invoiceList = invoiceList & StringTable.CachedString926() & dt.Rows(i).Item(StringTable.GetString683()).ToString
                    End If
                Next

                message = StringTable.CachedString1032() & dt.Rows(0)(StringTable.GetString272()).ToString & StringTable.GetString1200() & openCount.ToString & StringTable.GetString1201() & invoiceList

                Return False
            End If
        End If
        Return True
    End Function

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sql As String
        Dim row As Integer
        Dim dr As DataRow
        Dim message As String = StringTable.GetString102()
        ' A date outside the allowed range stops the save before any other check.
        If AppSettings.IsDateInRange(dtSale_Date.Value) = False Then Exit Sub
        ' The server time is taken once, so the created and updated stamps on the header are
        ' identical.
        Dim value As DateTime = DatabaseModule.GetCurrentTime()

        ' EndEdit commits a cell that is still being edited, which fires CellEndEdit. UpdateTotals
        ' then refreshes the totals and the _rowCount that the checks below use.
        Grid.EndEdit()
        UpdateTotals(True)

        ' Both GetString50 and GetString102 count as no customer chosen.
        If btnCustomer_ID.Tag.ToString = StringTable.GetString50() Or btnCustomer_ID.Tag.ToString = StringTable.GetString102() Then
            MsgBox(StringTable.GetString1202(), MsgBoxStyle.Information, StringTable.GetString90())
            btnCustomer_ID.Focus()
            Exit Sub
        End If
        If Trim(txtSale_Code.Text) = StringTable.GetString102() Then
            MsgBox(StringTable.GetString1203(), MsgBoxStyle.Information, StringTable.GetString90())
            txtSale_Code.Focus()
            Exit Sub
        End If
        If _rowCount = 0 Then
            MsgBox(StringTable.GetString1204(), MsgBoxStyle.Information, StringTable.GetString90())
            Grid.Focus()
            Exit Sub
        End If

        For row = 0 To _rowCount - 1
            If CDec(Grid(StringTable.GetString1129(), row).Value) = 0 Then
                Grid.CurrentCell = Grid(StringTable.GetString1129(), row)
                MsgBox(StringTable.GetString1205(), MsgBoxStyle.Information, StringTable.GetString90())
                Exit Sub
            End If

            ' A discount price above the price would make the line total negative. Focus goes to
            ' whichever discount column is visible.
            If CDec(Grid(StringTable.GetString1135(), row).Value) > CDec(Grid(StringTable.GetString1131(), row).Value) Then
                Grid.CurrentCell = Grid(If(AppSettings.UseDiscountPercent, StringTable.GetString1133(), StringTable.GetString1135()), row)
                MsgBox(StringTable.GetString1206(), MsgBoxStyle.Information, StringTable.GetString90())
                Exit Sub
            End If
        Next

        If TxtAdditional_Discount.Value > txtSubTotal.Value Then
            MsgBox(StringTable.GetString1207(), MsgBoxStyle.Information, StringTable.GetString90())
            TxtAdditional_Discount.Focus()
            Exit Sub
        End If

        ' From here on, every failure must leave through insert_failure so the transaction is
        ' rolled back; an Exit Sub would leave it open. An exception goes there too.
        DatabaseModule.StartTransaction()
        On Error GoTo insert_failure

        ' The credit and open-invoice checks are repeated inside the transaction, so they see the
        ' data as it stands at save time; the checks on customer selection only warned.
        If Not _isExistingSale Then
            If Not CheckCreditLimit(btnCustomer_ID.Tag.ToString, TxtSale_VAT_Total.Value, message) Then
                GoTo insert_failure
            End If
            If Not CheckOpenInvoices(btnCustomer_ID.Tag.ToString, message) Then
                GoTo insert_failure
            End If
            DatabaseModule.ReloadSchema()

            ' A new sale's code must not exist at all. On a clash, LoadCodeFormat reloads the
            ' numbering for the same format before the rollback.
            sql = StringTable.GetString1208() & Replace(txtSale_Code.Text, "'", "''") & StringTable.GetString309()
            _table = DatabaseModule.LoadTable(sql)
            If _table.Rows.Count > 0 Then
                message = StringTable.GetString1209()
                LoadCodeFormat(_formatId)
                txtSale_Code.Focus()
                GoTo insert_failure
            Else
                ' The empty result of the duplicate-code query supplies the new row's columns; the
                ' row is added to the table only after it is filled.
                dr = _table.NewRow
            End If
        Else
            ' For an update the code may match only this sale, which the query excludes by
            ' _currentSaleId.
            sql = StringTable.GetString1210() & Replace(txtSale_Code.Text, "'", "''") & StringTable.GetString1211() & _currentSaleId
            _table = DatabaseModule.LoadTable(sql)
            If _table.Rows.Count > 0 Then
                message = StringTable.GetString1209()
                LoadCodeFormat(_formatId)
                txtSale_Code.Focus()
                GoTo insert_failure
            End If

            ' CByte throws OverflowException unless _transactionType is 0–255. Called with −1 here
            ' and with 1 after the lines are saved; a failure at either point rolls back the whole
            ' save.
            If Not RecordUpdater.TryUpdateRecord(_currentSaleId, CByte(_transactionType), -1) Then
                message = StringTable.GetString1212()
                GoTo insert_failure
            End If

            If Not CheckCreditLimit(btnCustomer_ID.Tag.ToString, TxtSale_VAT_Total.Value, message) Then
                GoTo insert_failure
            End If

            If Not CheckOpenInvoices(btnCustomer_ID.Tag.ToString, message) Then
                GoTo insert_failure
            End If

            DatabaseModule.ReloadSchema()
            sql = StringTable.GetString1213() & _currentSaleId
            _table = DatabaseModule.LoadTable(sql)
            dr = _table.Rows(0)
            ' A stored stamp that differs from the one LoadSale read means the sale was saved
            ' elsewhere since it was loaded. The form reloads it and the save is rolled back.
            If CDate(dr(StringTable.GetString701())) <> _lastUpdated Then
                message = StringTable.GetString1214()
                LoadSale()
                GoTo insert_failure
            End If
        End If

        ' The header row is filled the same way for insert and update; only a new row gets the
        ' created stamp and is added to the table.
        dr(StringTable.GetString683()) = txtSale_Code.Text
        dr(StringTable.GetString682()) = dtSale_Date.Value.Date
        dr(StringTable.CachedString822()) = cboStatus.SelectedIndex
        ' CInt of the Tag throws if the Tag is not an integer, and the error handler then rolls
        ' back.
        dr(StringTable.GetString271()) = CInt(btnCustomer_ID.Tag)
        dr(StringTable.GetString1188()) = DatabaseModule.TrimOrEmpty(txtCustomer_PO.Text)
        dr(StringTable.GetString1187()) = DatabaseModule.TrimOrEmpty(txtDelivery_Address.Text)
        dr(StringTable.CachedString1000()) = TxtDue_Day.Value
        dr(StringTable.GetString1189()) = txtSubTotal.Value
        dr(StringTable.GetString1190()) = TxtAdditional_Discount.Value
        dr(StringTable.GetString1191()) = TxtSale_Total.Value
        dr(StringTable.CachedString982()) = TxtVAT.Value
        dr(StringTable.GetString1192()) = chkTax_Included.Checked
        dr(StringTable.GetString687()) = TxtSale_Value.Value
        dr(StringTable.GetString689()) = TxtVAT_Total.Value
        dr(StringTable.GetString691()) = TxtSale_VAT_Total.Value
        dr(StringTable.GetString693()) = txtDP_SO.Value
        dr(StringTable.CachedString975()) = DatabaseModule.TrimOrEmpty(txtSale_Note.Text)
        dr(StringTable.GetString1193()) = DatabaseModule.TrimOrEmpty(txtTax_Note.Text)
        dr(StringTable.GetString701()) = value
        If Not _isExistingSale Then
            dr(StringTable.GetString143()) = value
            _table.Rows.Add(dr)
        End If
        DatabaseModule.SaveTable(_table)
        ' The first row of FetchTable supplies the sale id, which for a new sale exists only after
        ' this save.
        _table = DatabaseModule.FetchTable()

        _currentSaleId = _table.Rows(0)(StringTable.GetString680()).ToString

        ' The command built from GetString1215 and the id runs inside the same transaction, before
        ' the grid lines are written.
        DatabaseModule.ExecuteCommand(StringTable.GetString1215() & _currentSaleId)
        sql = StringTable.GetString1216() & _currentSaleId
        DatabaseModule.ReloadSchema()
        _table = DatabaseModule.LoadTable(sql)

        For row = 0 To _rowCount - 1
            dr = _table.NewRow
            dr(StringTable.GetString680()) = _currentSaleId
            ' The line number is the grid row index, starting at 0.
            dr(StringTable.GetString1217()) = row
            dr(StringTable.GetString258()) = Grid.Item(StringTable.GetString258(), row).Value
            dr(StringTable.GetString1128()) = Grid.Item(StringTable.GetString1128(), row).Value
            dr(StringTable.GetString1129()) = Grid.Item(StringTable.GetString1129(), row).Value
            dr(StringTable.GetString1131()) = Grid.Item(StringTable.GetString1131(), row).Value
            dr(StringTable.GetString1133()) = Grid.Item(StringTable.GetString1133(), row).Value
            dr(StringTable.GetString1135()) = Grid.Item(StringTable.GetString1135(), row).Value
            _table.Rows.Add(dr)
        Next

        DatabaseModule.SaveTable(_table)

        ' Only status index 0 calls TryUpdateRecord with 1; sales with any other status are saved
        ' without that call.
        If cboStatus.SelectedIndex = 0 Then
            If Not RecordUpdater.TryUpdateRecord(_currentSaleId, CByte(_transactionType), 1) Then
                message = StringTable.GetString1218()
                GoTo insert_failure
            End If
        End If

        If Not _isExistingSale Then
            ' The numbering entry is saved for new sales only, inside the transaction.
            TemplateHelpers.SaveNumberedEntry(_transactionType, _formatId, txtSale_Code.Text, _codePrefix, _codeSuffix)
            If AppSettings.AutosaveSalePrice Then
                For row = 0 To Grid.Rows.Count - 2
                    ' The price text goes through Replace of GetString306 with GetString553 before
                    ' it joins the command; the product id is converted with CLng.
                    DatabaseModule.ExecuteCommand(StringTable.GetString1219() & Replace(CDec(Grid(StringTable.GetString1131(), row).Value).ToString, StringTable.GetString306(), StringTable.GetString553(), 1, -1, CompareMethod.Text) & StringTable.GetString1220() & CLng(Grid(StringTable.GetString258(), row).Value).ToString)
                Next
            End If
        End If
        DatabaseModule.CommitTransaction()
        ' Switches the handler off after the commit, so a later error cannot jump to
        ' insert_failure and roll back a committed transaction.
        On Error GoTo 0
        If message <> StringTable.GetString102() Then MsgBox(message, MsgBoxStyle.Information, StringTable.GetString90())

        ' The caller reads _saleSaved and _selectedId to find the saved sale.
        _saleSaved = True
        My.Forms.SalesForm._selectedId = _currentSaleId
        Me.Close()
        Exit Sub
' Reached only through GoTo or an exception after StartTransaction, so the rollback always
' matches an open transaction. An exception's description is the message shown.
insert_failure:
        DatabaseModule.RollbackTransaction()
        ' Err.Number is nonzero only when an exception brought control here. A GoTo leaves it at 0
        ' and keeps the message set before the jump.
        If Err.Number <> 0 Then message = Err.Description
        ' A rollback with no message set shows no box.
        If message <> StringTable.GetString102() Then MsgBox(message, MsgBoxStyle.Information, StringTable.GetString90())
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
