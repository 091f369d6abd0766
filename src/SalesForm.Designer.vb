Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesForm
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesForm))
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TambahBaruToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UbahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HapusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.KeluarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LihatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonfirmasiHapusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TxtName = New System.Windows.Forms.TextBox()
        Me.Grid = New System.Windows.Forms.DataGridView()
        Me.SaleId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaleDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaleCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaleValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaleVatTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DpSo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Printed = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DoPrinted = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PaidDate = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ReceiptDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateModified = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateCreated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtCode = New System.Windows.Forms.TextBox()
        Me.Mnu = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSettingGeneral = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuReportSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFormat_Code = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuCustomer = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuProduct = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuDatabase = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuBackup = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPurge = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuPrintDo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPrintDoCustom1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuPrintInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPrintInvoiceDiscount = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPrintInvoice1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint_Invoice2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuPrintReceipt = New System.Windows.Forms.ToolStripMenuItem()
        Me.LihatToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDeleteConfirmation = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuTutorial = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuContactUs = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpecialUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnNew = New System.Windows.Forms.ToolStripButton()
        Me.BtnEdit = New System.Windows.Forms.ToolStripButton()
        Me.BtnDelete = New System.Windows.Forms.ToolStripButton()
        Me.BtnPrint = New System.Windows.Forms.ToolStripButton()
        Me.BtnExit = New System.Windows.Forms.ToolStripButton()
        Me.DtDate = New System.Windows.Forms.DateTimePicker()
        Me.CboStatus = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtReceiptDescription = New System.Windows.Forms.TextBox()
        Me.ChkPaid = New System.Windows.Forms.CheckBox()
        Me.TxtSaleVatTotal = New System.Windows.Forms.TextBox()
        Me.ChkDoPrinted = New System.Windows.Forms.CheckBox()
        Me.ChkPrinted = New System.Windows.Forms.CheckBox()
        Me.TxtSaleValue = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblDateCreated = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblDateModified = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Mnu.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TambahBaruToolStripMenuItem, Me.UbahToolStripMenuItem, Me.HapusToolStripMenuItem, Me.ToolStripMenuItem1, Me.KeluarToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = StringTable.GetString124()
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = StringTable.GetString125()
        '
        'TambahBaruToolStripMenuItem
        '
        Me.TambahBaruToolStripMenuItem.Name = StringTable.GetString126()
        Me.TambahBaruToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.TambahBaruToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TambahBaruToolStripMenuItem.Text = StringTable.GetString127()
        '
        'UbahToolStripMenuItem
        '
        Me.UbahToolStripMenuItem.Name = StringTable.GetString128()
        Me.UbahToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UbahToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.UbahToolStripMenuItem.Text = StringTable.GetString129()
        '
        'HapusToolStripMenuItem
        '
        Me.HapusToolStripMenuItem.Name = StringTable.GetString130()
        Me.HapusToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HapusToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HapusToolStripMenuItem.Text = StringTable.GetString131()
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = StringTable.GetString132()
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(149, 6)
        '
        'KeluarToolStripMenuItem
        '
        Me.KeluarToolStripMenuItem.Name = StringTable.GetString133()
        Me.KeluarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.KeluarToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.KeluarToolStripMenuItem.Text = StringTable.GetString134()
        '
        'LihatToolStripMenuItem
        '
        Me.LihatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KonfirmasiHapusToolStripMenuItem, Me.RefreshToolStripMenuItem})
        Me.LihatToolStripMenuItem.Name = StringTable.GetString135()
        Me.LihatToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.LihatToolStripMenuItem.Text = StringTable.GetString136()
        '
        'KonfirmasiHapusToolStripMenuItem
        '
        Me.KonfirmasiHapusToolStripMenuItem.Name = StringTable.GetString137()
        Me.KonfirmasiHapusToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.KonfirmasiHapusToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.KonfirmasiHapusToolStripMenuItem.Text = StringTable.GetString138()
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = StringTable.GetString139()
        Me.RefreshToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.RefreshToolStripMenuItem.Text = StringTable.GetString140()
        '
        'TxtName
        '
        Me.TxtName.BackColor = System.Drawing.Color.White
        Me.TxtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtName.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtName.Location = New System.Drawing.Point(171, 0)
        Me.TxtName.Name = StringTable.GetString679()
        Me.TxtName.Size = New System.Drawing.Size(201, 21)
        Me.TxtName.TabIndex = 2
        '
        'Grid
        '
        Me.Grid.AllowUserToAddRows = False
        Me.Grid.AllowUserToResizeColumns = False
        Me.Grid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Grid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.Grid.BackgroundColor = System.Drawing.Color.White
        Me.Grid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Grid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid.ColumnHeadersHeight = 30
        Me.Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SaleId, Me.SaleDate, Me.SaleCode, Me.CustomerId, Me.CustomerName, Me.Status, Me.SaleValue, Me.VatTotal, Me.SaleVatTotal, Me.DpSo, Me.Printed, Me.DoPrinted, Me.PaidDate, Me.ReceiptDescription, Me.DateModified, Me.DateCreated})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid.DefaultCellStyle = DataGridViewCellStyle2
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Grid.EnableHeadersVisualStyles = False
        Me.Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Grid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Grid.Location = New System.Drawing.Point(0, 22)
        Me.Grid.Margin = New System.Windows.Forms.Padding(2)
        Me.Grid.Name = StringTable.GetString74()
        Me.Grid.ReadOnly = True
        Me.Grid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.Format = StringTable.GetString75()
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid.RowHeadersVisible = False
        Me.Grid.RowHeadersWidth = 24
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Grid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid.Size = New System.Drawing.Size(1084, 420)
        Me.Grid.StandardTab = True
        Me.Grid.TabIndex = 11
        '
        'SaleId
        '
        Me.SaleId.DataPropertyName = StringTable.GetString680()
        Me.SaleId.Frozen = True
        Me.SaleId.HeaderText = StringTable.GetString681()
        Me.SaleId.Name = StringTable.GetString680()
        Me.SaleId.ReadOnly = True
        Me.SaleId.Visible = False
        '
        'SaleDate
        '
        Me.SaleDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SaleDate.DataPropertyName = StringTable.GetString682()
        Me.SaleDate.FillWeight = 75.0!
        Me.SaleDate.Frozen = True
        Me.SaleDate.HeaderText = StringTable.GetString80()
        Me.SaleDate.Name = StringTable.GetString682()
        Me.SaleDate.ReadOnly = True
        Me.SaleDate.Width = 85
        '
        'SaleCode
        '
        Me.SaleCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SaleCode.DataPropertyName = StringTable.GetString683()
        Me.SaleCode.FillWeight = 10.0!
        Me.SaleCode.HeaderText = StringTable.GetString684()
        Me.SaleCode.Name = StringTable.GetString683()
        Me.SaleCode.ReadOnly = True
        Me.SaleCode.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SaleCode.Width = 85
        '
        'CustomerId
        '
        Me.CustomerId.DataPropertyName = StringTable.GetString271()
        Me.CustomerId.HeaderText = StringTable.GetString271()
        Me.CustomerId.Name = StringTable.GetString271()
        Me.CustomerId.ReadOnly = True
        Me.CustomerId.Visible = False
        '
        'CustomerName
        '
        Me.CustomerName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.CustomerName.DataPropertyName = StringTable.GetString272()
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.CustomerName.DefaultCellStyle = DataGridViewCellStyle5
        Me.CustomerName.FillWeight = 210.0!
        Me.CustomerName.HeaderText = StringTable.GetString273()
        Me.CustomerName.MaxInputLength = 250
        Me.CustomerName.MinimumWidth = 100
        Me.CustomerName.Name = StringTable.GetString272()
        Me.CustomerName.ReadOnly = True
        Me.CustomerName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CustomerName.Width = 200
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Status.DataPropertyName = StringTable.GetString685()
        Me.Status.FillWeight = 50.0!
        Me.Status.HeaderText = StringTable.GetString686()
        Me.Status.Name = StringTable.GetString685()
        Me.Status.ReadOnly = True
        Me.Status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Status.Width = 50
        '
        'SaleValue
        '
        Me.SaleValue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SaleValue.DataPropertyName = StringTable.GetString687()
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.Format = StringTable.GetString75()
        DataGridViewCellStyle6.NullValue = StringTable.GetString50()
        Me.SaleValue.DefaultCellStyle = DataGridViewCellStyle6
        Me.SaleValue.FillWeight = 80.0!
        Me.SaleValue.HeaderText = StringTable.GetString688()
        Me.SaleValue.MaxInputLength = 6
        Me.SaleValue.Name = StringTable.GetString687()
        Me.SaleValue.ReadOnly = True
        Me.SaleValue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SaleValue.Width = 85
        '
        'VatTotal
        '
        Me.VatTotal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.VatTotal.DataPropertyName = StringTable.GetString689()
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VatTotal.DefaultCellStyle = DataGridViewCellStyle7
        Me.VatTotal.HeaderText = StringTable.GetString690()
        Me.VatTotal.Name = StringTable.GetString689()
        Me.VatTotal.ReadOnly = True
        Me.VatTotal.Width = 85
        '
        'SaleVatTotal
        '
        Me.SaleVatTotal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SaleVatTotal.DataPropertyName = StringTable.GetString691()
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SaleVatTotal.DefaultCellStyle = DataGridViewCellStyle8
        Me.SaleVatTotal.HeaderText = StringTable.GetString692()
        Me.SaleVatTotal.Name = StringTable.GetString691()
        Me.SaleVatTotal.ReadOnly = True
        Me.SaleVatTotal.Width = 85
        '
        'DpSo
        '
        Me.DpSo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DpSo.DataPropertyName = StringTable.GetString693()
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DpSo.DefaultCellStyle = DataGridViewCellStyle9
        Me.DpSo.HeaderText = StringTable.GetString694()
        Me.DpSo.Name = StringTable.GetString693()
        Me.DpSo.ReadOnly = True
        Me.DpSo.Width = 85
        '
        'Printed
        '
        Me.Printed.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Printed.DataPropertyName = StringTable.GetString695()
        Me.Printed.FalseValue = StringTable.GetString243()
        Me.Printed.HeaderText = StringTable.GetString233()
        Me.Printed.Name = StringTable.GetString695()
        Me.Printed.ReadOnly = True
        Me.Printed.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Printed.TrueValue = StringTable.GetString245()
        Me.Printed.Width = 45
        '
        'DoPrinted
        '
        Me.DoPrinted.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DoPrinted.DataPropertyName = StringTable.GetString696()
        Me.DoPrinted.HeaderText = StringTable.GetString697()
        Me.DoPrinted.MinimumWidth = 30
        Me.DoPrinted.Name = StringTable.GetString696()
        Me.DoPrinted.ReadOnly = True
        Me.DoPrinted.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DoPrinted.Width = 45
        '
        'PaidDate
        '
        Me.PaidDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PaidDate.DataPropertyName = StringTable.GetString698()
        Me.PaidDate.HeaderText = StringTable.GetString699()
        Me.PaidDate.Name = StringTable.GetString698()
        Me.PaidDate.ReadOnly = True
        Me.PaidDate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PaidDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PaidDate.Width = 90
        '
        'ReceiptDescription
        '
        Me.ReceiptDescription.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ReceiptDescription.DataPropertyName = StringTable.GetString700()
        Me.ReceiptDescription.HeaderText = StringTable.GetString181()
        Me.ReceiptDescription.Name = StringTable.GetString700()
        Me.ReceiptDescription.ReadOnly = True
        '
        'DateModified
        '
        Me.DateModified.DataPropertyName = StringTable.GetString701()
        Me.DateModified.HeaderText = StringTable.GetString702()
        Me.DateModified.Name = StringTable.GetString701()
        Me.DateModified.ReadOnly = True
        Me.DateModified.Visible = False
        '
        'DateCreated
        '
        Me.DateCreated.DataPropertyName = StringTable.GetString143()
        Me.DateCreated.HeaderText = StringTable.GetString703()
        Me.DateCreated.Name = StringTable.GetString143()
        Me.DateCreated.ReadOnly = True
        Me.DateCreated.Visible = False
        '
        'TxtCode
        '
        Me.TxtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCode.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCode.Location = New System.Drawing.Point(87, 0)
        Me.TxtCode.Name = StringTable.GetString704()
        Me.TxtCode.Size = New System.Drawing.Size(85, 21)
        Me.TxtCode.TabIndex = 1
        '
        'Mnu
        '
        Me.Mnu.AutoSize = False
        Me.Mnu.Font = New System.Drawing.Font(StringTable.GetString145(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.FileToolStripMenuItem1, Me.LihatToolStripMenuItem1, Me.MnuReport, Me.MnuHelp})
        Me.Mnu.Location = New System.Drawing.Point(0, 0)
        Me.Mnu.Name = StringTable.GetString158()
        Me.Mnu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Mnu.Size = New System.Drawing.Size(1084, 36)
        Me.Mnu.TabIndex = 6
        Me.Mnu.Text = StringTable.GetString159()
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSettingGeneral, Me.MnuReportSetting, Me.ToolStripSeparator4, Me.mnuFormat_Code, Me.ToolStripSeparator5, Me.MnuCustomer, Me.MnuProduct, Me.ToolStripSeparator6, Me.MnuDatabase})
        Me.ToolStripMenuItem3.Image = ImageResources.SettingIcon
        Me.ToolStripMenuItem3.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ToolStripMenuItem3.Name = StringTable.GetString705()
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(111, 32)
        Me.ToolStripMenuItem3.Text = StringTable.GetString706()
        '
        'MnuSettingGeneral
        '
        Me.MnuSettingGeneral.Image = ImageResources.SettingItemIcon
        Me.MnuSettingGeneral.Name = StringTable.GetString707()
        Me.MnuSettingGeneral.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.MnuSettingGeneral.Size = New System.Drawing.Size(324, 24)
        Me.MnuSettingGeneral.Text = StringTable.GetString708()
        '
        'MnuReportSetting
        '
        Me.MnuReportSetting.Image = ImageResources.SettingItemIcon
        Me.MnuReportSetting.Name = StringTable.GetString709()
        Me.MnuReportSetting.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.MnuReportSetting.Size = New System.Drawing.Size(324, 24)
        Me.MnuReportSetting.Text = StringTable.GetString710()
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = StringTable.GetString711()
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(321, 6)
        '
        'mnuFormat_Code
        '
        Me.mnuFormat_Code.Image = ImageResources.FormatCodeIcon
        Me.mnuFormat_Code.Name = StringTable.GetString712()
        Me.mnuFormat_Code.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.mnuFormat_Code.Size = New System.Drawing.Size(324, 24)
        Me.mnuFormat_Code.Text = StringTable.GetString713()
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = StringTable.GetString714()
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(321, 6)
        '
        'MnuCustomer
        '
        Me.MnuCustomer.Image = ImageResources.CustomerIcon
        Me.MnuCustomer.Name = StringTable.GetString715()
        Me.MnuCustomer.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.MnuCustomer.Size = New System.Drawing.Size(324, 24)
        Me.MnuCustomer.Text = StringTable.GetString716()
        '
        'MnuProduct
        '
        Me.MnuProduct.Image = ImageResources.ProductIcon
        Me.MnuProduct.Name = StringTable.GetString717()
        Me.MnuProduct.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.MnuProduct.Size = New System.Drawing.Size(324, 24)
        Me.MnuProduct.Text = StringTable.GetString718()
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = StringTable.GetString719()
        Me.ToolStripSeparator6.Padding = New System.Windows.Forms.Padding(4)
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(321, 6)
        '
        'MnuDatabase
        '
        Me.MnuDatabase.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuBackup, Me.MnuRestore, Me.MnuPurge, Me.MnuReset})
        Me.MnuDatabase.Image = ImageResources.DatabaseIcon
        Me.MnuDatabase.Name = StringTable.GetString720()
        Me.MnuDatabase.Size = New System.Drawing.Size(324, 24)
        Me.MnuDatabase.Text = StringTable.GetString721()
        '
        'MnuBackup
        '
        Me.MnuBackup.Image = ImageResources.BackupIcon
        Me.MnuBackup.Name = StringTable.GetString147()
        Me.MnuBackup.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.MnuBackup.Size = New System.Drawing.Size(228, 24)
        Me.MnuBackup.Text = StringTable.GetString722()
        '
        'MnuRestore
        '
        Me.MnuRestore.Image = ImageResources.RestoreIcon
        Me.MnuRestore.Name = StringTable.GetString149()
        Me.MnuRestore.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.MnuRestore.Size = New System.Drawing.Size(228, 24)
        Me.MnuRestore.Text = StringTable.GetString150()
        '
        'MnuPurge
        '
        Me.MnuPurge.Image = CType(resources.GetObject(StringTable.GetString723()), System.Drawing.Image)
        Me.MnuPurge.Name = StringTable.GetString724()
        Me.MnuPurge.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.MnuPurge.Size = New System.Drawing.Size(228, 24)
        Me.MnuPurge.Text = StringTable.GetString725()
        '
        'MnuReset
        '
        Me.MnuReset.Image = ImageResources.ResetIcon
        Me.MnuReset.Name = StringTable.GetString726()
        Me.MnuReset.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.MnuReset.Size = New System.Drawing.Size(228, 24)
        Me.MnuReset.Text = StringTable.GetString727()
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuNew, Me.MnuEdit, Me.MnuDelete, Me.ToolStripMenuItem2, Me.MnuPrintDo, Me.MnuPrintDoCustom1, Me.ToolStripSeparator1, Me.MnuPrintInvoice, Me.MnuPrintInvoiceDiscount, Me.MnuPrintInvoice1, Me.mnuPrint_Invoice2, Me.ToolStripSeparator3, Me.MnuPrintReceipt})
        Me.FileToolStripMenuItem1.Image = ImageResources.TransactionIcon
        Me.FileToolStripMenuItem1.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.FileToolStripMenuItem1.Name = StringTable.GetString146()
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(60, 32)
        Me.FileToolStripMenuItem1.Text = StringTable.GetString125()
        '
        'MnuNew
        '
        Me.MnuNew.Image = ImageResources.NewIcon
        Me.MnuNew.Name = StringTable.GetString728()
        Me.MnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.MnuNew.Size = New System.Drawing.Size(346, 24)
        Me.MnuNew.Text = StringTable.GetString127()
        '
        'MnuEdit
        '
        Me.MnuEdit.Image = ImageResources.EditIcon
        Me.MnuEdit.Name = StringTable.GetString729()
        Me.MnuEdit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.MnuEdit.Size = New System.Drawing.Size(346, 24)
        Me.MnuEdit.Text = StringTable.GetString129()
        '
        'MnuDelete
        '
        Me.MnuDelete.Image = ImageResources.DeleteIcon
        Me.MnuDelete.Name = StringTable.GetString151()
        Me.MnuDelete.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.MnuDelete.Size = New System.Drawing.Size(346, 24)
        Me.MnuDelete.Text = StringTable.GetString120()
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = StringTable.GetString152()
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(343, 6)
        '
        'MnuPrintDo
        '
        Me.MnuPrintDo.Image = ImageResources.PrintIcon
        Me.MnuPrintDo.Name = StringTable.GetString730()
        Me.MnuPrintDo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.MnuPrintDo.Size = New System.Drawing.Size(346, 24)
        Me.MnuPrintDo.Text = StringTable.GetString731()
        '
        'MnuPrintDoCustom1
        '
        Me.MnuPrintDoCustom1.Image = ImageResources.PrintIcon
        Me.MnuPrintDoCustom1.Name = StringTable.GetString732()
        Me.MnuPrintDoCustom1.ShortcutKeys = CType((System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.ShiftKey Or System.Windows.Forms.Keys.Space Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)
        Me.MnuPrintDoCustom1.Size = New System.Drawing.Size(346, 24)
        Me.MnuPrintDoCustom1.Text = StringTable.GetString733()
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = StringTable.GetString734()
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(343, 6)
        '
        'MnuPrintInvoice
        '
        Me.MnuPrintInvoice.Image = ImageResources.PrintIcon
        Me.MnuPrintInvoice.Name = StringTable.GetString735()
        Me.MnuPrintInvoice.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.MnuPrintInvoice.Size = New System.Drawing.Size(346, 24)
        Me.MnuPrintInvoice.Text = StringTable.GetString736()
        '
        'MnuPrintInvoiceDiscount
        '
        Me.MnuPrintInvoiceDiscount.Image = ImageResources.PrintIcon
        Me.MnuPrintInvoiceDiscount.Name = StringTable.GetString737()
        Me.MnuPrintInvoiceDiscount.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.MnuPrintInvoiceDiscount.Size = New System.Drawing.Size(346, 24)
        Me.MnuPrintInvoiceDiscount.Text = StringTable.GetString738()
        '
        'MnuPrintInvoice1
        '
        Me.MnuPrintInvoice1.Image = ImageResources.PrintIcon
        Me.MnuPrintInvoice1.Name = StringTable.GetString739()
        Me.MnuPrintInvoice1.ShortcutKeys = CType((System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.ShiftKey Or System.Windows.Forms.Keys.Space Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)
        Me.MnuPrintInvoice1.Size = New System.Drawing.Size(346, 24)
        Me.MnuPrintInvoice1.Text = StringTable.GetString740()
        '
        'mnuPrint_Invoice2
        '
        Me.mnuPrint_Invoice2.Image = ImageResources.PrintIcon
        Me.mnuPrint_Invoice2.Name = StringTable.GetString741()
        Me.mnuPrint_Invoice2.ShortcutKeys = CType((System.Windows.Forms.Keys.RButton Or System.Windows.Forms.Keys.ShiftKey Or System.Windows.Forms.Keys.Space Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)
        Me.mnuPrint_Invoice2.Size = New System.Drawing.Size(346, 24)
        Me.mnuPrint_Invoice2.Text = StringTable.CachedString742()
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = StringTable.CachedString743()
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(343, 6)
        '
        'MnuPrintReceipt
        '
        Me.MnuPrintReceipt.Image = ImageResources.PrintIcon
        Me.MnuPrintReceipt.Name = StringTable.CachedString744()
        Me.MnuPrintReceipt.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.MnuPrintReceipt.Size = New System.Drawing.Size(346, 24)
        Me.MnuPrintReceipt.Text = StringTable.CachedString745()
        '
        'LihatToolStripMenuItem1
        '
        Me.LihatToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuRefresh, Me.MnuDeleteConfirmation})
        Me.LihatToolStripMenuItem1.Image = CType(resources.GetObject(StringTable.CachedString746()), System.Drawing.Image)
        Me.LihatToolStripMenuItem1.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.LihatToolStripMenuItem1.Name = StringTable.GetString154()
        Me.LihatToolStripMenuItem1.Size = New System.Drawing.Size(69, 32)
        Me.LihatToolStripMenuItem1.Text = StringTable.CachedString747()
        '
        'MnuRefresh
        '
        Me.MnuRefresh.Image = ImageResources.RefreshIcon
        Me.MnuRefresh.Name = StringTable.GetString155()
        Me.MnuRefresh.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.MnuRefresh.Size = New System.Drawing.Size(195, 24)
        Me.MnuRefresh.Text = StringTable.GetString156()
        '
        'MnuDeleteConfirmation
        '
        Me.MnuDeleteConfirmation.Checked = True
        Me.MnuDeleteConfirmation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MnuDeleteConfirmation.Name = StringTable.GetString157()
        Me.MnuDeleteConfirmation.Size = New System.Drawing.Size(195, 24)
        Me.MnuDeleteConfirmation.Text = StringTable.GetString138()
        '
        'MnuReport
        '
        Me.MnuReport.Image = ImageResources.ReportIcon
        Me.MnuReport.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.MnuReport.Name = StringTable.CachedString748()
        Me.MnuReport.Size = New System.Drawing.Size(91, 32)
        Me.MnuReport.Text = StringTable.CachedString749()
        '
        'MnuHelp
        '
        Me.MnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuTutorial, Me.MnuAbout, Me.MnuContactUs, Me.MnuSpecialUpdate})
        Me.MnuHelp.Image = ImageResources.HelpIcon
        Me.MnuHelp.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.MnuHelp.Name = StringTable.CachedString750()
        Me.MnuHelp.Size = New System.Drawing.Size(91, 32)
        Me.MnuHelp.Text = StringTable.CachedString751()
        '
        'MnuTutorial
        '
        Me.MnuTutorial.Image = ImageResources.TutorialIcon
        Me.MnuTutorial.Name = StringTable.CachedString752()
        Me.MnuTutorial.Padding = New System.Windows.Forms.Padding(4)
        Me.MnuTutorial.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.MnuTutorial.Size = New System.Drawing.Size(250, 30)
        Me.MnuTutorial.Text = StringTable.CachedString753()
        '
        'MnuAbout
        '
        Me.MnuAbout.Image = ImageResources.AboutIcon
        Me.MnuAbout.Name = StringTable.CachedString754()
        Me.MnuAbout.Padding = New System.Windows.Forms.Padding(4)
        Me.MnuAbout.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.MnuAbout.Size = New System.Drawing.Size(250, 30)
        Me.MnuAbout.Text = StringTable.CachedString755()
        '
        'MnuContactUs
        '
        Me.MnuContactUs.Image = ImageResources.ContactIcon
        Me.MnuContactUs.Name = StringTable.CachedString756()
        Me.MnuContactUs.Padding = New System.Windows.Forms.Padding(4)
        Me.MnuContactUs.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.MnuContactUs.Size = New System.Drawing.Size(250, 30)
        Me.MnuContactUs.Text = StringTable.CachedString757()
        '
        'MnuSpecialUpdate
        '
        Me.MnuSpecialUpdate.Image = ImageResources.UpdateIcon
        Me.MnuSpecialUpdate.Name = StringTable.CachedString758()
        Me.MnuSpecialUpdate.Padding = New System.Windows.Forms.Padding(4)
        Me.MnuSpecialUpdate.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.MnuSpecialUpdate.Size = New System.Drawing.Size(250, 30)
        Me.MnuSpecialUpdate.Text = StringTable.CachedString759()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowMerge = False
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(40, 40)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNew, Me.BtnEdit, Me.BtnDelete, Me.BtnPrint, Me.BtnExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 36)
        Me.ToolStrip1.Name = StringTable.GetString113()
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(1084, 44)
        Me.ToolStrip1.TabIndex = 7
        Me.ToolStrip1.TabStop = True
        '
        'BtnNew
        '
        Me.BtnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnNew.Image = ImageResources.NewIcon
        Me.BtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnNew.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnNew.Name = StringTable.CachedString760()
        Me.BtnNew.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.BtnNew.Size = New System.Drawing.Size(44, 44)
        Me.BtnNew.Text = StringTable.GetString419()
        Me.BtnNew.ToolTipText = StringTable.GetString419()
        '
        'BtnEdit
        '
        Me.BtnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnEdit.Image = ImageResources.EditIcon
        Me.BtnEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnEdit.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnEdit.Name = StringTable.CachedString761()
        Me.BtnEdit.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.BtnEdit.Size = New System.Drawing.Size(44, 44)
        Me.BtnEdit.Text = StringTable.CachedString762()
        Me.BtnEdit.ToolTipText = StringTable.GetString422()
        '
        'BtnDelete
        '
        Me.BtnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnDelete.Image = ImageResources.DeleteIcon
        Me.BtnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnDelete.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnDelete.Name = StringTable.GetString118()
        Me.BtnDelete.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.BtnDelete.Size = New System.Drawing.Size(44, 44)
        Me.BtnDelete.Text = StringTable.GetString120()
        Me.BtnDelete.ToolTipText = StringTable.GetString120()
        '
        'BtnPrint
        '
        Me.BtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnPrint.Image = ImageResources.PrintIcon
        Me.BtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnPrint.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnPrint.Name = StringTable.GetString231()
        Me.BtnPrint.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.BtnPrint.Size = New System.Drawing.Size(44, 44)
        Me.BtnPrint.Text = StringTable.GetString233()
        Me.BtnPrint.ToolTipText = StringTable.GetString233()
        '
        'BtnExit
        '
        Me.BtnExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnExit.Image = ImageResources.ExitIcon
        Me.BtnExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnExit.ImageTransparentColor = System.Drawing.Color.Black
        Me.BtnExit.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnExit.Name = StringTable.GetString121()
        Me.BtnExit.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.BtnExit.Size = New System.Drawing.Size(44, 44)
        Me.BtnExit.Text = StringTable.GetString120()
        Me.BtnExit.ToolTipText = StringTable.GetString123()
        '
        'DtDate
        '
        Me.DtDate.CustomFormat = StringTable.GetString288()
        Me.DtDate.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtDate.Location = New System.Drawing.Point(0, 0)
        Me.DtDate.Name = StringTable.GetString73()
        Me.DtDate.ShowUpDown = True
        Me.DtDate.Size = New System.Drawing.Size(87, 21)
        Me.DtDate.TabIndex = 0
        '
        'CboStatus
        '
        Me.CboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboStatus.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboStatus.FormattingEnabled = True
        Me.CboStatus.Items.AddRange(New Object() {StringTable.GetString102(), StringTable.CachedString763(), StringTable.CachedString764()})
        Me.CboStatus.Location = New System.Drawing.Point(372, 0)
        Me.CboStatus.Name = StringTable.CachedString765()
        Me.CboStatus.Size = New System.Drawing.Size(49, 21)
        Me.CboStatus.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TxtReceiptDescription)
        Me.Panel1.Controls.Add(Me.ChkPaid)
        Me.Panel1.Controls.Add(Me.TxtSaleVatTotal)
        Me.Panel1.Controls.Add(Me.ChkDoPrinted)
        Me.Panel1.Controls.Add(Me.ChkPrinted)
        Me.Panel1.Controls.Add(Me.TxtSaleValue)
        Me.Panel1.Controls.Add(Me.DtDate)
        Me.Panel1.Controls.Add(Me.Grid)
        Me.Panel1.Controls.Add(Me.StatusStrip1)
        Me.Panel1.Controls.Add(Me.CboStatus)
        Me.Panel1.Controls.Add(Me.TxtName)
        Me.Panel1.Controls.Add(Me.TxtCode)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 80)
        Me.Panel1.Name = StringTable.GetString160()
        Me.Panel1.Size = New System.Drawing.Size(1084, 464)
        Me.Panel1.TabIndex = 6
        '
        'TxtReceiptDescription
        '
        Me.TxtReceiptDescription.BackColor = System.Drawing.Color.White
        Me.TxtReceiptDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtReceiptDescription.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtReceiptDescription.Location = New System.Drawing.Point(940, 0)
        Me.TxtReceiptDescription.Name = StringTable.CachedString766()
        Me.TxtReceiptDescription.Size = New System.Drawing.Size(144, 21)
        Me.TxtReceiptDescription.TabIndex = 30
        '
        'ChkPaid
        '
        Me.ChkPaid.AutoSize = True
        Me.ChkPaid.BackColor = System.Drawing.Color.White
        Me.ChkPaid.Location = New System.Drawing.Point(877, 3)
        Me.ChkPaid.Name = StringTable.GetString225()
        Me.ChkPaid.Size = New System.Drawing.Size(15, 14)
        Me.ChkPaid.TabIndex = 29
        Me.ChkPaid.UseVisualStyleBackColor = True
        '
        'TxtSaleVatTotal
        '
        Me.TxtSaleVatTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSaleVatTotal.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSaleVatTotal.Location = New System.Drawing.Point(591, 0)
        Me.TxtSaleVatTotal.Name = StringTable.CachedString767()
        Me.TxtSaleVatTotal.Size = New System.Drawing.Size(87, 21)
        Me.TxtSaleVatTotal.TabIndex = 7
        Me.TxtSaleVatTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkDoPrinted
        '
        Me.ChkDoPrinted.AutoSize = True
        Me.ChkDoPrinted.BackColor = System.Drawing.Color.White
        Me.ChkDoPrinted.Location = New System.Drawing.Point(821, 3)
        Me.ChkDoPrinted.Name = StringTable.CachedString768()
        Me.ChkDoPrinted.Size = New System.Drawing.Size(15, 14)
        Me.ChkDoPrinted.TabIndex = 10
        Me.ChkDoPrinted.UseVisualStyleBackColor = True
        '
        'ChkPrinted
        '
        Me.ChkPrinted.AutoSize = True
        Me.ChkPrinted.BackColor = System.Drawing.Color.White
        Me.ChkPrinted.Location = New System.Drawing.Point(776, 3)
        Me.ChkPrinted.Name = StringTable.CachedString769()
        Me.ChkPrinted.Size = New System.Drawing.Size(15, 14)
        Me.ChkPrinted.TabIndex = 9
        Me.ChkPrinted.UseVisualStyleBackColor = True
        '
        'TxtSaleValue
        '
        Me.TxtSaleValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtSaleValue.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSaleValue.Location = New System.Drawing.Point(421, 0)
        Me.TxtSaleValue.Name = StringTable.CachedString770()
        Me.TxtSaleValue.Size = New System.Drawing.Size(87, 21)
        Me.TxtSaleValue.TabIndex = 6
        Me.TxtSaleValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StatusStrip1.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.LblDateCreated, Me.ToolStripStatusLabel3, Me.LblDateModified})
        Me.StatusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 442)
        Me.StatusStrip1.Name = StringTable.CachedString771()
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.ShowItemToolTips = True
        Me.StatusStrip1.Size = New System.Drawing.Size(1084, 22)
        Me.StatusStrip1.TabIndex = 28
        Me.StatusStrip1.Text = StringTable.GetString686()
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = StringTable.CachedString772()
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(82, 17)
        Me.ToolStripStatusLabel2.Text = StringTable.CachedString773()
        '
        'LblDateCreated
        '
        Me.LblDateCreated.Name = StringTable.CachedString774()
        Me.LblDateCreated.Size = New System.Drawing.Size(112, 17)
        Me.LblDateCreated.Text = StringTable.CachedString775()
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripStatusLabel3.Name = StringTable.CachedString776()
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(84, 17)
        Me.ToolStripStatusLabel3.Text = StringTable.CachedString777()
        Me.ToolStripStatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDateModified
        '
        Me.LblDateModified.Name = StringTable.CachedString778()
        Me.LblDateModified.Size = New System.Drawing.Size(112, 17)
        Me.LblDateModified.Text = StringTable.CachedString775()
        Me.LblDateModified.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SalesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1084, 544)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Mnu)
        Me.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(StringTable.CachedString779()), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = StringTable.CachedString780()
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = StringTable.CachedString781()
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Mnu.ResumeLayout(False)
        Me.Mnu.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TambahBaruToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UbahToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HapusToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents KeluarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LihatToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KonfirmasiHapusToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TxtName As TextBox
    Friend WithEvents Grid As DataGridView
    Friend WithEvents TxtCode As TextBox
    Private WithEvents Mnu As MenuStrip
    Friend WithEvents FileToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents MnuNew As ToolStripMenuItem
    Friend WithEvents MnuEdit As ToolStripMenuItem
    Friend WithEvents MnuDelete As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents LihatToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents MnuRefresh As ToolStripMenuItem
    Friend WithEvents MnuDeleteConfirmation As ToolStripMenuItem
    Private WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents BtnNew As ToolStripButton
    Friend WithEvents BtnEdit As ToolStripButton
    Friend WithEvents BtnDelete As ToolStripButton
    Friend WithEvents BtnPrint As ToolStripButton
    Friend WithEvents BtnExit As ToolStripButton
    Friend WithEvents DtDate As DateTimePicker
    Friend WithEvents MnuPrintInvoice As ToolStripMenuItem
    Friend WithEvents CboStatus As ComboBox
    Friend WithEvents MnuPrintDo As ToolStripMenuItem
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuPrintInvoiceDiscount As ToolStripMenuItem
    Friend WithEvents ChkDoPrinted As CheckBox
    Friend WithEvents ChkPrinted As CheckBox
    Friend WithEvents TxtSaleValue As TextBox
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents LblDateCreated As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As ToolStripStatusLabel
    Friend WithEvents LblDateModified As ToolStripStatusLabel
    Friend WithEvents TxtSaleVatTotal As TextBox
    Friend WithEvents MnuPrintInvoice1 As ToolStripMenuItem
    Friend WithEvents mnuPrint_Invoice2 As ToolStripMenuItem
    Friend WithEvents MnuPrintDoCustom1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents MnuPrintReceipt As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents MnuSettingGeneral As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents mnuFormat_Code As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents MnuCustomer As ToolStripMenuItem
    Friend WithEvents MnuProduct As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents MnuDatabase As ToolStripMenuItem
    Friend WithEvents MnuBackup As ToolStripMenuItem
    Friend WithEvents MnuRestore As ToolStripMenuItem
    Friend WithEvents MnuReset As ToolStripMenuItem
    Friend WithEvents MnuHelp As ToolStripMenuItem
    Friend WithEvents MnuContactUs As ToolStripMenuItem
    Friend WithEvents MnuTutorial As ToolStripMenuItem
    Friend WithEvents MnuAbout As ToolStripMenuItem
    Friend WithEvents MnuSpecialUpdate As ToolStripMenuItem
    Friend WithEvents MnuReport As ToolStripMenuItem
    Friend WithEvents MnuReportSetting As ToolStripMenuItem
    Friend WithEvents SaleId As DataGridViewTextBoxColumn
    Friend WithEvents SaleDate As DataGridViewTextBoxColumn
    Friend WithEvents SaleCode As DataGridViewTextBoxColumn
    Friend WithEvents CustomerId As DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As DataGridViewTextBoxColumn
    Friend WithEvents Status As DataGridViewTextBoxColumn
    Friend WithEvents SaleValue As DataGridViewTextBoxColumn
    Friend WithEvents VatTotal As DataGridViewTextBoxColumn
    Friend WithEvents SaleVatTotal As DataGridViewTextBoxColumn
    Friend WithEvents DpSo As DataGridViewTextBoxColumn
    Friend WithEvents Printed As DataGridViewCheckBoxColumn
    Friend WithEvents DoPrinted As DataGridViewCheckBoxColumn
    Friend WithEvents PaidDate As DataGridViewButtonColumn
    Friend WithEvents ReceiptDescription As DataGridViewTextBoxColumn
    Friend WithEvents DateModified As DataGridViewTextBoxColumn
    Friend WithEvents DateCreated As DataGridViewTextBoxColumn
    Friend WithEvents MnuPurge As ToolStripMenuItem
    Friend WithEvents TxtReceiptDescription As TextBox
    Friend WithEvents ChkPaid As CheckBox
End Class
