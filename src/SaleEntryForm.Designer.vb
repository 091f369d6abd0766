Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaleEntryForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SaleEntryForm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCustomer_Name = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtSale_Code = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtSale_Date = New System.Windows.Forms.DateTimePicker
        Me.Grid = New System.Windows.Forms.DataGridView
        Me.product_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.product_code = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.product_description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sale_qty = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.unit_price = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.discount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.discount_price = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDelivery_Address = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtSale_Note = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCustomer_PO = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblPPN = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblSubtotal = New System.Windows.Forms.Label
        Me.lblVAT_Code = New System.Windows.Forms.Label
        Me.txtTax_Note = New System.Windows.Forms.TextBox
        Me.chkTax_Included = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btnCode_Format = New System.Windows.Forms.Button
        Me.btnCustomer_ID = New System.Windows.Forms.Button
        Me.TxtDue_Day = New NumericTextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label19 = New System.Windows.Forms.Label
        Me.TxtSale_Value = New NumericTextBox
        Me.TxtVAT = New NumericTextBox
        Me.TxtVAT_Total = New NumericTextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.cboStatus = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TxtSale_VAT_Total = New NumericTextBox
        Me.TxtAdditional_Discount = New NumericTextBox
        Me.TxtSale_Total = New NumericTextBox
        Me.txtSubTotal = New NumericTextBox
        Me.lblPaid = New System.Windows.Forms.Label
        Me.dtPaid_Date = New System.Windows.Forms.DateTimePicker
        Me.txtDP_SO = New NumericTextBox
        Me.Label10 = New System.Windows.Forms.Label
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 13)
        Me.Label1.Name = StringTable.GetString66()
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = StringTable.GetString268()
        '
        'txtCustomer_Name
        '
        Me.txtCustomer_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomer_Name.Enabled = False
        Me.txtCustomer_Name.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomer_Name.Location = New System.Drawing.Point(76, 9)
        Me.txtCustomer_Name.Name = StringTable.GetString278()
        Me.txtCustomer_Name.Size = New System.Drawing.Size(336, 21)
        Me.txtCustomer_Name.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(547, 12)
        Me.Label3.Name = StringTable.GetString434()
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = StringTable.GetString1123()
        '
        'txtSale_Code
        '
        Me.txtSale_Code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSale_Code.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSale_Code.Location = New System.Drawing.Point(643, 9)
        Me.txtSale_Code.MaxLength = 15
        Me.txtSale_Code.Name = StringTable.GetString1124()
        Me.txtSale_Code.Size = New System.Drawing.Size(110, 21)
        Me.txtSale_Code.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(547, 41)
        Me.Label5.Name = StringTable.CachedString1063()
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = StringTable.GetString1125()
        '
        'dtSale_Date
        '
        Me.dtSale_Date.Checked = False
        Me.dtSale_Date.CustomFormat = StringTable.GetString224()
        Me.dtSale_Date.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtSale_Date.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtSale_Date.Location = New System.Drawing.Point(643, 37)
        Me.dtSale_Date.Name = StringTable.GetString1126()
        Me.dtSale_Date.Size = New System.Drawing.Size(110, 21)
        Me.dtSale_Date.TabIndex = 6
        '
        'Grid
        '
        Me.Grid.AllowUserToResizeColumns = False
        Me.Grid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid.BackgroundColor = System.Drawing.Color.White
        Me.Grid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Grid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.product_id, Me.btn, Me.product_code, Me.product_description, Me.sale_qty, Me.unit, Me.unit_price, Me.discount, Me.discount_price, Me.amount})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid.DefaultCellStyle = DataGridViewCellStyle2
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Grid.EnableHeadersVisualStyles = False
        Me.Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Grid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Grid.Location = New System.Drawing.Point(3, 117)
        Me.Grid.Margin = New System.Windows.Forms.Padding(2)
        Me.Grid.MultiSelect = False
        Me.Grid.Name = StringTable.GetString74()
        Me.Grid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle3.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid.RowHeadersVisible = False
        Me.Grid.RowHeadersWidth = 24
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid.Size = New System.Drawing.Size(870, 264)
        Me.Grid.StandardTab = True
        Me.Grid.TabIndex = 10
        '
        'product_id
        '
        Me.product_id.DataPropertyName = StringTable.GetString258()
        Me.product_id.HeaderText = StringTable.GetString258()
        Me.product_id.Name = StringTable.GetString258()
        Me.product_id.Visible = False
        '
        'btn
        '
        Me.btn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.btn.DataPropertyName = StringTable.GetString1127()
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.btn.DefaultCellStyle = DataGridViewCellStyle5
        Me.btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn.HeaderText = StringTable.GetString102()
        Me.btn.MinimumWidth = 25
        Me.btn.Name = StringTable.GetString1127()
        Me.btn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.btn.Text = StringTable.GetString102()
        Me.btn.Width = 25
        '
        'product_code
        '
        Me.product_code.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.product_code.DataPropertyName = StringTable.GetString259()
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.product_code.DefaultCellStyle = DataGridViewCellStyle6
        Me.product_code.HeaderText = StringTable.GetString260()
        Me.product_code.MaxInputLength = 20
        Me.product_code.Name = StringTable.GetString259()
        Me.product_code.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.product_code.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'product_description
        '
        Me.product_description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.product_description.DataPropertyName = StringTable.GetString1128()
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.product_description.DefaultCellStyle = DataGridViewCellStyle7
        Me.product_description.HeaderText = StringTable.GetString262()
        Me.product_description.MaxInputLength = 255
        Me.product_description.Name = StringTable.GetString1128()
        Me.product_description.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'sale_qty
        '
        Me.sale_qty.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.sale_qty.DataPropertyName = StringTable.GetString1129()
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = StringTable.GetString75()
        DataGridViewCellStyle8.NullValue = StringTable.GetString50()
        Me.sale_qty.DefaultCellStyle = DataGridViewCellStyle8
        Me.sale_qty.HeaderText = StringTable.GetString1130()
        Me.sale_qty.MaxInputLength = 12
        Me.sale_qty.Name = StringTable.GetString1129()
        Me.sale_qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.sale_qty.Width = 60
        '
        'unit
        '
        Me.unit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.unit.DataPropertyName = StringTable.CachedString1002()
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Gray
        Me.unit.DefaultCellStyle = DataGridViewCellStyle9
        Me.unit.HeaderText = StringTable.CachedString1081()
        Me.unit.MaxInputLength = 5
        Me.unit.Name = StringTable.CachedString1002()
        Me.unit.ReadOnly = True
        Me.unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.unit.Width = 50
        '
        'unit_price
        '
        Me.unit_price.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.unit_price.DataPropertyName = StringTable.GetString1131()
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = StringTable.GetString75()
        DataGridViewCellStyle10.NullValue = StringTable.GetString50()
        Me.unit_price.DefaultCellStyle = DataGridViewCellStyle10
        Me.unit_price.HeaderText = StringTable.GetString1132()
        Me.unit_price.MaxInputLength = 12
        Me.unit_price.Name = StringTable.GetString1131()
        Me.unit_price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.unit_price.Width = 85
        '
        'discount
        '
        Me.discount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.discount.DataPropertyName = StringTable.GetString1133()
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = StringTable.GetString1134()
        DataGridViewCellStyle11.NullValue = StringTable.GetString50()
        Me.discount.DefaultCellStyle = DataGridViewCellStyle11
        Me.discount.HeaderText = StringTable.CachedString1083()
        Me.discount.MaxInputLength = 9
        Me.discount.Name = StringTable.GetString1133()
        Me.discount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.discount.Width = 50
        '
        'discount_price
        '
        Me.discount_price.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.discount_price.DataPropertyName = StringTable.GetString1135()
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = StringTable.GetString75()
        DataGridViewCellStyle12.NullValue = StringTable.GetString50()
        Me.discount_price.DefaultCellStyle = DataGridViewCellStyle12
        Me.discount_price.HeaderText = StringTable.CachedString1083()
        Me.discount_price.Name = StringTable.GetString1135()
        Me.discount_price.Width = 85
        '
        'amount
        '
        Me.amount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.amount.DataPropertyName = StringTable.GetString1136()
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle13.Format = StringTable.GetString75()
        DataGridViewCellStyle13.NullValue = StringTable.GetString50()
        Me.amount.DefaultCellStyle = DataGridViewCellStyle13
        Me.amount.HeaderText = StringTable.GetString1137()
        Me.amount.MaxInputLength = 12
        Me.amount.Name = StringTable.GetString1136()
        Me.amount.ReadOnly = True
        Me.amount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.amount.Width = 85
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 38)
        Me.Label2.Name = StringTable.GetString68()
        Me.Label2.Size = New System.Drawing.Size(63, 31)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = StringTable.GetString1138()
        '
        'txtDelivery_Address
        '
        Me.txtDelivery_Address.AcceptsReturn = True
        Me.txtDelivery_Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDelivery_Address.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDelivery_Address.Location = New System.Drawing.Point(76, 36)
        Me.txtDelivery_Address.MaxLength = 250
        Me.txtDelivery_Address.Multiline = True
        Me.txtDelivery_Address.Name = StringTable.GetString1139()
        Me.txtDelivery_Address.Size = New System.Drawing.Size(336, 46)
        Me.txtDelivery_Address.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(675, 67)
        Me.Label4.Name = StringTable.GetString202()
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = StringTable.CachedString1058()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(547, 67)
        Me.Label6.Name = StringTable.CachedString1055()
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = StringTable.GetString1140()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 416)
        Me.Label8.Name = StringTable.GetString228()
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = StringTable.GetString1141()
        '
        'txtSale_Note
        '
        Me.txtSale_Note.AcceptsReturn = True
        Me.txtSale_Note.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSale_Note.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSale_Note.Location = New System.Drawing.Point(13, 435)
        Me.txtSale_Note.MaxLength = 350
        Me.txtSale_Note.Multiline = True
        Me.txtSale_Note.Name = StringTable.GetString1142()
        Me.txtSale_Note.Size = New System.Drawing.Size(336, 57)
        Me.txtSale_Note.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(547, 93)
        Me.Label7.Name = StringTable.CachedString1057()
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = StringTable.GetString1143()
        '
        'txtCustomer_PO
        '
        Me.txtCustomer_PO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomer_PO.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomer_PO.Location = New System.Drawing.Point(643, 91)
        Me.txtCustomer_PO.MaxLength = 50
        Me.txtCustomer_PO.Name = StringTable.GetString1144()
        Me.txtCustomer_PO.Size = New System.Drawing.Size(133, 21)
        Me.txtCustomer_PO.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(667, 419)
        Me.Label15.Name = StringTable.GetString1145()
        Me.Label15.Size = New System.Drawing.Size(109, 13)
        Me.Label15.TabIndex = 142
        Me.Label15.Text = StringTable.GetString692()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 90)
        Me.Label11.Name = StringTable.GetString1146()
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 141
        Me.Label11.Text = StringTable.GetString1147()
        '
        'lblPPN
        '
        Me.lblPPN.AutoSize = True
        Me.lblPPN.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPPN.Location = New System.Drawing.Point(12, 64)
        Me.lblPPN.Name = StringTable.GetString1148()
        Me.lblPPN.Size = New System.Drawing.Size(26, 13)
        Me.lblPPN.TabIndex = 140
        Me.lblPPN.Text = StringTable.GetString690()
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(376, 472)
        Me.Label12.Name = StringTable.GetString1149()
        Me.Label12.Size = New System.Drawing.Size(31, 13)
        Me.Label12.TabIndex = 148
        Me.Label12.Text = StringTable.GetString1150()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(376, 445)
        Me.Label9.Name = StringTable.CachedString1059()
        Me.Label9.Size = New System.Drawing.Size(91, 13)
        Me.Label9.TabIndex = 146
        Me.Label9.Text = StringTable.GetString1151()
        '
        'lblSubtotal
        '
        Me.lblSubtotal.AutoSize = True
        Me.lblSubtotal.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubtotal.Location = New System.Drawing.Point(376, 419)
        Me.lblSubtotal.Name = StringTable.GetString1152()
        Me.lblSubtotal.Size = New System.Drawing.Size(52, 13)
        Me.lblSubtotal.TabIndex = 144
        Me.lblSubtotal.Text = StringTable.GetString1153()
        '
        'lblVAT_Code
        '
        Me.lblVAT_Code.AutoSize = True
        Me.lblVAT_Code.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAT_Code.Location = New System.Drawing.Point(12, 155)
        Me.lblVAT_Code.Name = StringTable.GetString1154()
        Me.lblVAT_Code.Size = New System.Drawing.Size(75, 13)
        Me.lblVAT_Code.TabIndex = 171
        Me.lblVAT_Code.Text = StringTable.GetString1155()
        '
        'txtTax_Note
        '
        Me.txtTax_Note.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax_Note.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax_Note.Location = New System.Drawing.Point(15, 170)
        Me.txtTax_Note.MaxLength = 250
        Me.txtTax_Note.Multiline = True
        Me.txtTax_Note.Name = StringTable.GetString1156()
        Me.txtTax_Note.Size = New System.Drawing.Size(374, 86)
        Me.txtTax_Note.TabIndex = 172
        '
        'chkTax_Included
        '
        Me.chkTax_Included.AutoSize = True
        Me.chkTax_Included.BackColor = System.Drawing.Color.Transparent
        Me.chkTax_Included.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkTax_Included.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTax_Included.Location = New System.Drawing.Point(14, 8)
        Me.chkTax_Included.Name = StringTable.GetString1157()
        Me.chkTax_Included.Size = New System.Drawing.Size(124, 17)
        Me.chkTax_Included.TabIndex = 200
        Me.chkTax_Included.Text = StringTable.GetString1158()
        Me.chkTax_Included.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = StringTable.GetString1159()
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(884, 410)
        Me.TabControl1.TabIndex = 201
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Moccasin
        Me.TabPage1.Controls.Add(Me.btnCode_Format)
        Me.TabPage1.Controls.Add(Me.btnCustomer_ID)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtSale_Code)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.dtSale_Date)
        Me.TabPage1.Controls.Add(Me.Grid)
        Me.TabPage1.Controls.Add(Me.txtCustomer_Name)
        Me.TabPage1.Controls.Add(Me.txtDelivery_Address)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TxtDue_Day)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtCustomer_PO)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = StringTable.GetString1160()
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(876, 384)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = StringTable.GetString1161()
        '
        'btnCode_Format
        '
        Me.btnCode_Format.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCode_Format.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCode_Format.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCode_Format.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCode_Format.Image = CType(ImageResources.en(), System.Drawing.Image)
        Me.btnCode_Format.Location = New System.Drawing.Point(752, 9)
        Me.btnCode_Format.Name = StringTable.GetString1162()
        Me.btnCode_Format.Size = New System.Drawing.Size(24, 21)
        Me.btnCode_Format.TabIndex = 230
        Me.btnCode_Format.Tag = StringTable.GetString50()
        Me.btnCode_Format.UseVisualStyleBackColor = False
        '
        'btnCustomer_ID
        '
        Me.btnCustomer_ID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCustomer_ID.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCustomer_ID.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCustomer_ID.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustomer_ID.Image = CType(ImageResources.ez(), System.Drawing.Image)
        Me.btnCustomer_ID.Location = New System.Drawing.Point(411, 9)
        Me.btnCustomer_ID.Name = StringTable.GetString1163()
        Me.btnCustomer_ID.Size = New System.Drawing.Size(24, 21)
        Me.btnCustomer_ID.TabIndex = 2
        Me.btnCustomer_ID.Tag = StringTable.GetString50()
        Me.btnCustomer_ID.UseVisualStyleBackColor = False
        '
        'TxtDue_Day
        '
        Me.TxtDue_Day.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.TxtDue_Day.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtDue_Day.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDue_Day.ForeColor = System.Drawing.Color.Black
        Me.TxtDue_Day.Location = New System.Drawing.Point(643, 64)
        Me.TxtDue_Day.MaxLength = CType(0, Byte)
        Me.TxtDue_Day.Name = StringTable.GetString1164()
        Me.TxtDue_Day.Size = New System.Drawing.Size(26, 21)
        Me.TxtDue_Day.DisplayFormat = Nothing
        Me.TxtDue_Day.TabIndex = 7
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Moccasin
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.chkTax_Included)
        Me.TabPage2.Controls.Add(Me.lblPPN)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtTax_Note)
        Me.TabPage2.Controls.Add(Me.lblVAT_Code)
        Me.TabPage2.Controls.Add(Me.TxtSale_Value)
        Me.TabPage2.Controls.Add(Me.TxtVAT)
        Me.TabPage2.Controls.Add(Me.TxtVAT_Total)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = StringTable.GetString255()
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(876, 384)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = StringTable.GetString1165()
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 36)
        Me.Label19.Name = StringTable.GetString1166()
        Me.Label19.Size = New System.Drawing.Size(76, 13)
        Me.Label19.TabIndex = 202
        Me.Label19.Text = StringTable.GetString688()
        '
        'TxtSale_Value
        '
        Me.TxtSale_Value.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.TxtSale_Value.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSale_Value.InputEnabled = False
        Me.TxtSale_Value.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSale_Value.ForeColor = System.Drawing.Color.Black
        Me.TxtSale_Value.Location = New System.Drawing.Point(93, 33)
        Me.TxtSale_Value.MaxLength = CType(0, Byte)
        Me.TxtSale_Value.Name = StringTable.GetString1167()
        Me.TxtSale_Value.Size = New System.Drawing.Size(91, 21)
        Me.TxtSale_Value.DisplayFormat = Nothing
        Me.TxtSale_Value.TabIndex = 201
        '
        'TxtVAT
        '
        Me.TxtVAT.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.TxtVAT.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtVAT.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVAT.ForeColor = System.Drawing.Color.Black
        Me.TxtVAT.Location = New System.Drawing.Point(93, 60)
        Me.TxtVAT.MaxLength = CType(0, Byte)
        Me.TxtVAT.Name = StringTable.GetString1168()
        Me.TxtVAT.Size = New System.Drawing.Size(40, 21)
        Me.TxtVAT.DisplayFormat = Nothing
        Me.TxtVAT.TabIndex = 8
        '
        'TxtVAT_Total
        '
        Me.TxtVAT_Total.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.TxtVAT_Total.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtVAT_Total.InputEnabled = False
        Me.TxtVAT_Total.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVAT_Total.ForeColor = System.Drawing.Color.Black
        Me.TxtVAT_Total.Location = New System.Drawing.Point(93, 87)
        Me.TxtVAT_Total.MaxLength = CType(0, Byte)
        Me.TxtVAT_Total.Name = StringTable.GetString1169()
        Me.TxtVAT_Total.Size = New System.Drawing.Size(91, 21)
        Me.TxtVAT_Total.DisplayFormat = Nothing
        Me.TxtVAT_Total.TabIndex = 104
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOK.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Image = CType(ImageResources.fi(), System.Drawing.Image)
        Me.btnOK.Location = New System.Drawing.Point(716, 494)
        Me.btnOK.Name = StringTable.GetString40()
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 235
        Me.btnOK.Text = StringTable.GetString99()
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(ImageResources.em(), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(797, 494)
        Me.btnCancel.Name = StringTable.GetString70()
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 236
        Me.btnCancel.Text = StringTable.GetString71()
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {StringTable.CachedString763(), StringTable.CachedString764()})
        Me.cboStatus.Location = New System.Drawing.Point(60, 498)
        Me.cboStatus.Name = StringTable.CachedString765()
        Me.cboStatus.Size = New System.Drawing.Size(67, 21)
        Me.cboStatus.TabIndex = 237
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 500)
        Me.Label14.Name = StringTable.GetString1170()
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 238
        Me.Label14.Text = StringTable.GetString686()
        '
        'TxtSale_VAT_Total
        '
        Me.TxtSale_VAT_Total.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.TxtSale_VAT_Total.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSale_VAT_Total.InputEnabled = False
        Me.TxtSale_VAT_Total.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSale_VAT_Total.ForeColor = System.Drawing.Color.Black
        Me.TxtSale_VAT_Total.Location = New System.Drawing.Point(782, 416)
        Me.TxtSale_VAT_Total.MaxLength = CType(0, Byte)
        Me.TxtSale_VAT_Total.Name = StringTable.GetString1171()
        Me.TxtSale_VAT_Total.Size = New System.Drawing.Size(95, 21)
        Me.TxtSale_VAT_Total.DisplayFormat = Nothing
        Me.TxtSale_VAT_Total.TabIndex = 105
        '
        'TxtAdditional_Discount
        '
        Me.TxtAdditional_Discount.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.TxtAdditional_Discount.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAdditional_Discount.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdditional_Discount.ForeColor = System.Drawing.Color.Black
        Me.TxtAdditional_Discount.Location = New System.Drawing.Point(473, 442)
        Me.TxtAdditional_Discount.MaxLength = CType(0, Byte)
        Me.TxtAdditional_Discount.Name = StringTable.GetString1172()
        Me.TxtAdditional_Discount.Size = New System.Drawing.Size(91, 21)
        Me.TxtAdditional_Discount.DisplayFormat = Nothing
        Me.TxtAdditional_Discount.TabIndex = 14
        '
        'TxtSale_Total
        '
        Me.TxtSale_Total.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.TxtSale_Total.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSale_Total.InputEnabled = False
        Me.TxtSale_Total.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSale_Total.ForeColor = System.Drawing.Color.Black
        Me.TxtSale_Total.Location = New System.Drawing.Point(473, 469)
        Me.TxtSale_Total.MaxLength = CType(0, Byte)
        Me.TxtSale_Total.Name = StringTable.GetString1173()
        Me.TxtSale_Total.Size = New System.Drawing.Size(90, 21)
        Me.TxtSale_Total.DisplayFormat = Nothing
        Me.TxtSale_Total.TabIndex = 17
        '
        'txtSubTotal
        '
        Me.txtSubTotal.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.txtSubTotal.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSubTotal.InputEnabled = False
        Me.txtSubTotal.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal.ForeColor = System.Drawing.Color.Black
        Me.txtSubTotal.Location = New System.Drawing.Point(473, 416)
        Me.txtSubTotal.MaxLength = CType(0, Byte)
        Me.txtSubTotal.Name = StringTable.GetString1174()
        Me.txtSubTotal.Size = New System.Drawing.Size(91, 21)
        Me.txtSubTotal.DisplayFormat = Nothing
        Me.txtSubTotal.TabIndex = 25
        '
        'lblPaid
        '
        Me.lblPaid.AutoSize = True
        Me.lblPaid.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaid.Location = New System.Drawing.Point(138, 502)
        Me.lblPaid.Name = StringTable.GetString1175()
        Me.lblPaid.Size = New System.Drawing.Size(97, 13)
        Me.lblPaid.TabIndex = 240
        Me.lblPaid.Text = StringTable.GetString1176()
        Me.lblPaid.Visible = False
        '
        'dtPaid_Date
        '
        Me.dtPaid_Date.Checked = False
        Me.dtPaid_Date.CustomFormat = StringTable.GetString224()
        Me.dtPaid_Date.Enabled = False
        Me.dtPaid_Date.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtPaid_Date.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtPaid_Date.Location = New System.Drawing.Point(241, 498)
        Me.dtPaid_Date.Name = StringTable.GetString1177()
        Me.dtPaid_Date.Size = New System.Drawing.Size(108, 21)
        Me.dtPaid_Date.TabIndex = 239
        Me.dtPaid_Date.Visible = False
        '
        'txtDP_SO
        '
        Me.txtDP_SO.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.txtDP_SO.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDP_SO.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDP_SO.ForeColor = System.Drawing.Color.Black
        Me.txtDP_SO.Location = New System.Drawing.Point(782, 442)
        Me.txtDP_SO.MaxLength = CType(0, Byte)
        Me.txtDP_SO.Name = StringTable.GetString1178()
        Me.txtDP_SO.Size = New System.Drawing.Size(95, 21)
        Me.txtDP_SO.DisplayFormat = Nothing
        Me.txtDP_SO.TabIndex = 241
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(667, 447)
        Me.Label10.Name = StringTable.GetString1179()
        Me.Label10.Size = New System.Drawing.Size(60, 13)
        Me.Label10.TabIndex = 242
        Me.Label10.Text = StringTable.GetString694()
        '
        'SaleEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Moccasin
        Me.ClientSize = New System.Drawing.Size(884, 531)
        Me.Controls.Add(Me.txtDP_SO)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblPaid)
        Me.Controls.Add(Me.dtPaid_Date)
        Me.Controls.Add(Me.cboStatus)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lblSubtotal)
        Me.Controls.Add(Me.TxtSale_VAT_Total)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtAdditional_Discount)
        Me.Controls.Add(Me.TxtSale_Total)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtSubTotal)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtSale_Note)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(StringTable.CachedString779()), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.GetString1180()
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = StringTable.CachedString781()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCustomer_ID As System.Windows.Forms.Button
    Friend WithEvents txtCustomer_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSale_Code As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtSale_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents Grid As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDelivery_Address As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTotal As NumericTextBox
    Friend WithEvents TxtSale_Total As NumericTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtDue_Day As NumericTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSale_Note As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCustomer_PO As System.Windows.Forms.TextBox
    Friend WithEvents TxtAdditional_Discount As NumericTextBox
    Friend WithEvents TxtVAT As NumericTextBox
    Friend WithEvents TxtVAT_Total As NumericTextBox
    Friend WithEvents TxtSale_VAT_Total As NumericTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblPPN As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblSubtotal As System.Windows.Forms.Label
    Friend WithEvents lblVAT_Code As System.Windows.Forms.Label
    Friend WithEvents txtTax_Note As System.Windows.Forms.TextBox
    Friend WithEvents chkTax_Included As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtSale_Value As NumericTextBox
    Friend WithEvents btnCode_Format As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblPaid As System.Windows.Forms.Label
    Friend WithEvents dtPaid_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents product_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents product_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents product_description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sale_qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents discount_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtDP_SO As NumericTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
