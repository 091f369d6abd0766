Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerListForm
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Mnu = New System.Windows.Forms.MenuStrip()
        Me.FileTopMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintReceivableMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintCustomReceivableMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintLabelMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceivableSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewTopMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteConfirmItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteConfirmMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerGrid = New System.Windows.Forms.DataGridView()
        Me.CustomerIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditLimitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnpaidInvoiceLimitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NewButton = New System.Windows.Forms.ToolStripButton()
        Me.EditButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.ExitButton = New System.Windows.Forms.ToolStripButton()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.PhoneBox = New System.Windows.Forms.TextBox()
        Me.ContactBox = New System.Windows.Forms.TextBox()
        Me.PrintCustomLabelMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu.SuspendLayout()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.FilterPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Mnu
        '
        Me.Mnu.Font = New System.Drawing.Font(StringTable.GetString145(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileTopMenu, Me.ViewTopMenu})
        Me.Mnu.Location = New System.Drawing.Point(0, 0)
        Me.Mnu.Name = StringTable.GetString158()
        Me.Mnu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Mnu.Size = New System.Drawing.Size(854, 28)
        Me.Mnu.TabIndex = 4
        Me.Mnu.Text = StringTable.GetString159()
        '
        'FileTopMenu
        '
        Me.FileTopMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewMenu, Me.EditMenuItem, Me.DeleteItem, Me.ItemSeparator, Me.PrintReceivableMenu, Me.PrintCustomReceivableMenu, Me.PrintSeparator, Me.PrintLabelMenu, Me.PrintCustomLabelMenu, Me.ReceivableSeparator, Me.ExitItem})
        Me.FileTopMenu.Image = CType(ImageResources.FilePopupImage, System.Drawing.Image)
        Me.FileTopMenu.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.FileTopMenu.Name = StringTable.GetString146()
        Me.FileTopMenu.Size = New System.Drawing.Size(60, 24)
        Me.FileTopMenu.Text = StringTable.GetString125()
        '
        'NewMenu
        '
        Me.NewMenu.Image = CType(ImageResources.AddImage, System.Drawing.Image)
        Me.NewMenu.Name = StringTable.GetString728()
        Me.NewMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.NewMenu.Size = New System.Drawing.Size(324, 24)
        Me.NewMenu.Text = StringTable.GetString127()
        '
        'EditMenuItem
        '
        Me.EditMenuItem.Image = CType(ImageResources.EditImage, System.Drawing.Image)
        Me.EditMenuItem.Name = StringTable.GetString729()
        Me.EditMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.EditMenuItem.Size = New System.Drawing.Size(324, 24)
        Me.EditMenuItem.Text = StringTable.GetString129()
        '
        'DeleteItem
        '
        Me.DeleteItem.Image = CType(ImageResources.DeleteImage, System.Drawing.Image)
        Me.DeleteItem.Name = StringTable.GetString151()
        Me.DeleteItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.DeleteItem.Size = New System.Drawing.Size(324, 24)
        Me.DeleteItem.Text = StringTable.GetString131()
        '
        'ItemSeparator
        '
        Me.ItemSeparator.Name = StringTable.GetString152()
        Me.ItemSeparator.Size = New System.Drawing.Size(321, 6)
        '
        'PrintReceivableMenu
        '
        Me.PrintReceivableMenu.Image = CType(ImageResources.PrinterImage, System.Drawing.Image)
        Me.PrintReceivableMenu.Name = StringTable.CachedString1009()
        Me.PrintReceivableMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.PrintReceivableMenu.Size = New System.Drawing.Size(324, 24)
        Me.PrintReceivableMenu.Text = StringTable.CachedString1010()
        '
        'PrintCustomReceivableMenu
        '
        Me.PrintCustomReceivableMenu.Image = CType(ImageResources.PrinterImage, System.Drawing.Image)
        Me.PrintCustomReceivableMenu.Name = StringTable.CachedString1011()
        Me.PrintCustomReceivableMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.PrintCustomReceivableMenu.Size = New System.Drawing.Size(328, 24)
        Me.PrintCustomReceivableMenu.Text = StringTable.CachedString1012()
        '
        'PrintSeparator
        '
        Me.PrintSeparator.Name = StringTable.GetString734()
        Me.PrintSeparator.Size = New System.Drawing.Size(321, 6)
        '
        'PrintLabelMenu
        '
        Me.PrintLabelMenu.Image = CType(ImageResources.PrinterImage, System.Drawing.Image)
        Me.PrintLabelMenu.Name = StringTable.CachedString1013()
        Me.PrintLabelMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.PrintLabelMenu.Size = New System.Drawing.Size(324, 24)
        Me.PrintLabelMenu.Text = StringTable.CachedString1014()
        '
        'ReceivableSeparator
        '
        Me.ReceivableSeparator.Name = StringTable.CachedString1015()
        Me.ReceivableSeparator.Size = New System.Drawing.Size(321, 6)
        '
        'ExitItem
        '
        Me.ExitItem.Image = CType(ImageResources.ExitImage, System.Drawing.Image)
        Me.ExitItem.Name = StringTable.GetString153()
        Me.ExitItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.ExitItem.Size = New System.Drawing.Size(324, 24)
        Me.ExitItem.Text = StringTable.GetString123()
        '
        'ViewTopMenu
        '
        Me.ViewTopMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshItem, Me.DeleteConfirmItem})
        Me.ViewTopMenu.Font = New System.Drawing.Font(StringTable.GetString145(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewTopMenu.Image = CType(ImageResources.SearchImage, System.Drawing.Image)
        Me.ViewTopMenu.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ViewTopMenu.Name = StringTable.GetString154()
        Me.ViewTopMenu.Size = New System.Drawing.Size(69, 24)
        Me.ViewTopMenu.Text = StringTable.CachedString847()
        '
        'RefreshItem
        '
        Me.RefreshItem.Image = CType(ImageResources.RefreshImage, System.Drawing.Image)
        Me.RefreshItem.Name = StringTable.GetString155()
        Me.RefreshItem.Padding = New System.Windows.Forms.Padding(4)
        Me.RefreshItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshItem.Size = New System.Drawing.Size(203, 30)
        Me.RefreshItem.Text = StringTable.GetString156()
        '
        'DeleteConfirmItem
        '
        Me.DeleteConfirmItem.Checked = True
        Me.DeleteConfirmItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DeleteConfirmItem.Name = StringTable.GetString157()
        Me.DeleteConfirmItem.Padding = New System.Windows.Forms.Padding(4)
        Me.DeleteConfirmItem.Size = New System.Drawing.Size(203, 30)
        Me.DeleteConfirmItem.Text = StringTable.GetString138()
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewMenu, Me.ChangeMenu, Me.DeleteMenu, Me.FileSeparator, Me.ExitMenu})
        Me.FileMenu.Name = StringTable.GetString124()
        Me.FileMenu.Size = New System.Drawing.Size(35, 20)
        Me.FileMenu.Text = StringTable.GetString125()
        '
        'AddNewMenu
        '
        Me.AddNewMenu.Name = StringTable.GetString126()
        Me.AddNewMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.AddNewMenu.Size = New System.Drawing.Size(152, 22)
        Me.AddNewMenu.Text = StringTable.GetString127()
        '
        'ChangeMenu
        '
        Me.ChangeMenu.Name = StringTable.GetString128()
        Me.ChangeMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.ChangeMenu.Size = New System.Drawing.Size(152, 22)
        Me.ChangeMenu.Text = StringTable.GetString129()
        '
        'DeleteMenu
        '
        Me.DeleteMenu.Name = StringTable.GetString130()
        Me.DeleteMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.DeleteMenu.Size = New System.Drawing.Size(152, 22)
        Me.DeleteMenu.Text = StringTable.GetString131()
        '
        'FileSeparator
        '
        Me.FileSeparator.Name = StringTable.GetString132()
        Me.FileSeparator.Size = New System.Drawing.Size(149, 6)
        '
        'ExitMenu
        '
        Me.ExitMenu.Name = StringTable.GetString133()
        Me.ExitMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.ExitMenu.Size = New System.Drawing.Size(152, 22)
        Me.ExitMenu.Text = StringTable.GetString134()
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteConfirmMenu, Me.RefreshMenu})
        Me.ViewMenu.Name = StringTable.GetString135()
        Me.ViewMenu.Size = New System.Drawing.Size(42, 20)
        Me.ViewMenu.Text = StringTable.GetString136()
        '
        'DeleteConfirmMenu
        '
        Me.DeleteConfirmMenu.Name = StringTable.GetString137()
        Me.DeleteConfirmMenu.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.DeleteConfirmMenu.Size = New System.Drawing.Size(187, 22)
        Me.DeleteConfirmMenu.Text = StringTable.GetString138()
        '
        'RefreshMenu
        '
        Me.RefreshMenu.Name = StringTable.GetString139()
        Me.RefreshMenu.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshMenu.Size = New System.Drawing.Size(187, 22)
        Me.RefreshMenu.Text = StringTable.GetString140()
        '
        'CustomerGrid
        '
        Me.CustomerGrid.AllowUserToAddRows = False
        Me.CustomerGrid.AllowUserToResizeColumns = False
        Me.CustomerGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CustomerGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.CustomerGrid.BackgroundColor = System.Drawing.Color.White
        Me.CustomerGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.CustomerGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CustomerGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.CustomerGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerIdColumn, Me.CustomerNameColumn, Me.BalanceColumn, Me.CreditLimitColumn, Me.UnpaidInvoiceLimitColumn, Me.ContactColumn, Me.PhoneColumn})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomerGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.CustomerGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CustomerGrid.EnableHeadersVisualStyles = False
        Me.CustomerGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CustomerGrid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CustomerGrid.Location = New System.Drawing.Point(0, 23)
        Me.CustomerGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.CustomerGrid.Name = StringTable.GetString74()
        Me.CustomerGrid.ReadOnly = True
        Me.CustomerGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.Format = StringTable.GetString75()
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.CustomerGrid.RowHeadersVisible = False
        Me.CustomerGrid.RowHeadersWidth = 24
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CustomerGrid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.CustomerGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CustomerGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomerGrid.Size = New System.Drawing.Size(854, 449)
        Me.CustomerGrid.StandardTab = True
        Me.CustomerGrid.TabIndex = 1
        '
        'CustomerIdColumn
        '
        Me.CustomerIdColumn.DataPropertyName = StringTable.GetString271()
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle5.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.NullValue = StringTable.GetString50()
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerIdColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.CustomerIdColumn.HeaderText = StringTable.GetString102()
        Me.CustomerIdColumn.MinimumWidth = 20
        Me.CustomerIdColumn.Name = StringTable.GetString271()
        Me.CustomerIdColumn.ReadOnly = True
        Me.CustomerIdColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomerIdColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CustomerIdColumn.ToolTipText = StringTable.GetString103()
        Me.CustomerIdColumn.Visible = False
        '
        'CustomerNameColumn
        '
        Me.CustomerNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.CustomerNameColumn.DataPropertyName = StringTable.GetString272()
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.CustomerNameColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.CustomerNameColumn.FillWeight = 300.0!
        Me.CustomerNameColumn.HeaderText = StringTable.GetString273()
        Me.CustomerNameColumn.MaxInputLength = 250
        Me.CustomerNameColumn.Name = StringTable.GetString272()
        Me.CustomerNameColumn.ReadOnly = True
        Me.CustomerNameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CustomerNameColumn.Width = 220
        '
        'BalanceColumn
        '
        Me.BalanceColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.BalanceColumn.DataPropertyName = StringTable.CachedString1016()
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.BalanceColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.BalanceColumn.HeaderText = StringTable.CachedString1017()
        Me.BalanceColumn.Name = StringTable.CachedString1016()
        Me.BalanceColumn.ReadOnly = True
        '
        'CreditLimitColumn
        '
        Me.CreditLimitColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.CreditLimitColumn.DataPropertyName = StringTable.CachedString1018()
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CreditLimitColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.CreditLimitColumn.HeaderText = StringTable.CachedString1019()
        Me.CreditLimitColumn.Name = StringTable.CachedString1018()
        Me.CreditLimitColumn.ReadOnly = True
        Me.CreditLimitColumn.Width = 110
        '
        'UnpaidInvoiceLimitColumn
        '
        Me.UnpaidInvoiceLimitColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.UnpaidInvoiceLimitColumn.DataPropertyName = StringTable.CachedString1020()
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UnpaidInvoiceLimitColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.UnpaidInvoiceLimitColumn.HeaderText = StringTable.CachedString1021()
        Me.UnpaidInvoiceLimitColumn.Name = StringTable.CachedString1020()
        Me.UnpaidInvoiceLimitColumn.ReadOnly = True
        Me.UnpaidInvoiceLimitColumn.Width = 110
        '
        'ContactColumn
        '
        Me.ContactColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ContactColumn.DataPropertyName = StringTable.GetString9()
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.Format = StringTable.GetString75()
        Me.ContactColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.ContactColumn.HeaderText = StringTable.CachedString1022()
        Me.ContactColumn.MaxInputLength = 6
        Me.ContactColumn.Name = StringTable.GetString9()
        Me.ContactColumn.ReadOnly = True
        Me.ContactColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ContactColumn.Width = 150
        '
        'PhoneColumn
        '
        Me.PhoneColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PhoneColumn.DataPropertyName = StringTable.CachedString1023()
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PhoneColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.PhoneColumn.FillWeight = 120.0!
        Me.PhoneColumn.HeaderText = StringTable.CachedString1024()
        Me.PhoneColumn.MaxInputLength = 5
        Me.PhoneColumn.Name = StringTable.CachedString1023()
        Me.PhoneColumn.ReadOnly = True
        Me.PhoneColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowMerge = False
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(40, 40)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewButton, Me.EditButton, Me.DeleteButton, Me.PrintButton, Me.ExitButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip1.Name = StringTable.GetString113()
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(854, 44)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.TabStop = True
        '
        'NewButton
        '
        Me.NewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewButton.Image = CType(ImageResources.AddImage, System.Drawing.Image)
        Me.NewButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewButton.Margin = New System.Windows.Forms.Padding(0)
        Me.NewButton.Name = StringTable.CachedString760()
        Me.NewButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.NewButton.Size = New System.Drawing.Size(44, 44)
        Me.NewButton.Text = StringTable.GetString419()
        Me.NewButton.ToolTipText = StringTable.GetString419()
        '
        'EditButton
        '
        Me.EditButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EditButton.Image = CType(ImageResources.EditImage, System.Drawing.Image)
        Me.EditButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.EditButton.Name = StringTable.CachedString761()
        Me.EditButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.EditButton.Size = New System.Drawing.Size(44, 44)
        Me.EditButton.Text = StringTable.GetString422()
        Me.EditButton.ToolTipText = StringTable.GetString422()
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Image = CType(ImageResources.DeleteImage, System.Drawing.Image)
        Me.DeleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.DeleteButton.Name = StringTable.GetString118()
        Me.DeleteButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.DeleteButton.Size = New System.Drawing.Size(44, 44)
        Me.DeleteButton.Text = StringTable.GetString120()
        Me.DeleteButton.ToolTipText = StringTable.GetString120()
        '
        'PrintButton
        '
        Me.PrintButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintButton.Image = CType(ImageResources.PrinterImage, System.Drawing.Image)
        Me.PrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(0)
        Me.PrintButton.Name = StringTable.GetString231()
        Me.PrintButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.PrintButton.Size = New System.Drawing.Size(44, 44)
        Me.PrintButton.Text = StringTable.GetString233()
        Me.PrintButton.ToolTipText = StringTable.GetString233()
        '
        'ExitButton
        '
        Me.ExitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExitButton.Image = CType(ImageResources.CloseImage, System.Drawing.Image)
        Me.ExitButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ExitButton.Name = StringTable.GetString121()
        Me.ExitButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ExitButton.Size = New System.Drawing.Size(44, 44)
        Me.ExitButton.Text = StringTable.GetString123()
        Me.ExitButton.ToolTipText = StringTable.GetString123()
        '
        'NameBox
        '
        Me.NameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameBox.Location = New System.Drawing.Point(0, 0)
        Me.NameBox.Name = StringTable.GetString679()
        Me.NameBox.Size = New System.Drawing.Size(222, 21)
        Me.NameBox.TabIndex = 0
        '
        'FilterPanel
        '
        Me.FilterPanel.Controls.Add(Me.PhoneBox)
        Me.FilterPanel.Controls.Add(Me.ContactBox)
        Me.FilterPanel.Controls.Add(Me.NameBox)
        Me.FilterPanel.Controls.Add(Me.CustomerGrid)
        Me.FilterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilterPanel.Location = New System.Drawing.Point(0, 72)
        Me.FilterPanel.Name = StringTable.GetString160()
        Me.FilterPanel.Size = New System.Drawing.Size(854, 472)
        Me.FilterPanel.TabIndex = 4
        '
        'PhoneBox
        '
        Me.PhoneBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneBox.Location = New System.Drawing.Point(691, 0)
        Me.PhoneBox.Name = StringTable.CachedString1025()
        Me.PhoneBox.Size = New System.Drawing.Size(163, 21)
        Me.PhoneBox.TabIndex = 28
        '
        'ContactBox
        '
        Me.ContactBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContactBox.Location = New System.Drawing.Point(541, 0)
        Me.ContactBox.Name = StringTable.CachedString1026()
        Me.ContactBox.Size = New System.Drawing.Size(151, 21)
        Me.ContactBox.TabIndex = 27
        '
        'PrintCustomLabelMenu
        '
        Me.PrintCustomLabelMenu.Image = CType(ImageResources.PrinterImage, System.Drawing.Image)
        Me.PrintCustomLabelMenu.Name = StringTable.CachedString1027()
        Me.PrintCustomLabelMenu.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.PrintCustomLabelMenu.Size = New System.Drawing.Size(328, 24)
        Me.PrintCustomLabelMenu.Text = StringTable.CachedString1028()
        '
        'CustomerListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(854, 544)
        Me.Controls.Add(Me.FilterPanel)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Mnu)
        Me.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.Mnu
        Me.MinimizeBox = False
        Me.Name = StringTable.CachedString1029()
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = StringTable.CachedString1030()
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Mnu.ResumeLayout(False)
        Me.Mnu.PerformLayout()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.FilterPanel.ResumeLayout(False)
        Me.FilterPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteConfirmMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileTopMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ViewTopMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteConfirmItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintLabelMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSeparator As System.Windows.Forms.ToolStripSeparator
    Private WithEvents Mnu As System.Windows.Forms.MenuStrip
    Private WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents ContactBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintReceivableMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCustomReceivableMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceivableSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomerIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditLimitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnpaidInvoiceLimitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintCustomLabelMenu As System.Windows.Forms.ToolStripMenuItem
End Class
