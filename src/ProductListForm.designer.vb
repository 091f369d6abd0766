Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductListForm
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
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfirmDeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchNameTextBox = New System.Windows.Forms.TextBox()
        Me.ProductGrid = New System.Windows.Forms.DataGridView()
        Me.ProductIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalePriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaleDiscountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaleDiscountPriceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NonStockColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CreatedByColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModifiedByColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateModifiedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateCreatedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SearchCodeTextBox = New System.Windows.Forms.TextBox()
        Me.MenuBar = New System.Windows.Forms.MenuStrip()
        Me.FileMainMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReloadItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfirmDeleteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBar = New System.Windows.Forms.ToolStrip()
        Me.NewButton = New System.Windows.Forms.ToolStripButton()
        Me.EditButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.ExitButton = New System.Windows.Forms.ToolStripButton()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        CType(Me.ProductGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuBar.SuspendLayout()
        Me.ToolBar.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddMenuItem, Me.EditMenuItem, Me.DeleteMenuItem, Me.MenuSeparator1, Me.ExitMenuItem})
        Me.FileMenuItem.Name = StringTable.GetString124()
        Me.FileMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileMenuItem.Text = StringTable.GetString125()
        '
        'AddMenuItem
        '
        Me.AddMenuItem.Name = StringTable.GetString126()
        Me.AddMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.AddMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AddMenuItem.Text = StringTable.GetString127()
        '
        'EditMenuItem
        '
        Me.EditMenuItem.Name = StringTable.GetString128()
        Me.EditMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.EditMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.EditMenuItem.Text = StringTable.GetString129()
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.Name = StringTable.GetString130()
        Me.DeleteMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.DeleteMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DeleteMenuItem.Text = StringTable.GetString131()
        '
        'MenuSeparator1
        '
        Me.MenuSeparator1.Name = StringTable.GetString132()
        Me.MenuSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = StringTable.GetString133()
        Me.ExitMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.ExitMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitMenuItem.Text = StringTable.GetString134()
        '
        'ViewMenuItem
        '
        Me.ViewMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfirmDeleteMenuItem, Me.RefreshMenuItem})
        Me.ViewMenuItem.Name = StringTable.GetString135()
        Me.ViewMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.ViewMenuItem.Text = StringTable.GetString136()
        '
        'ConfirmDeleteMenuItem
        '
        Me.ConfirmDeleteMenuItem.Name = StringTable.GetString137()
        Me.ConfirmDeleteMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.ConfirmDeleteMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ConfirmDeleteMenuItem.Text = StringTable.GetString138()
        '
        'RefreshMenuItem
        '
        Me.RefreshMenuItem.Name = StringTable.GetString139()
        Me.RefreshMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.RefreshMenuItem.Text = StringTable.GetString140()
        '
        'SearchNameTextBox
        '
        Me.SearchNameTextBox.BackColor = System.Drawing.Color.White
        Me.SearchNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchNameTextBox.Location = New System.Drawing.Point(102, 0)
        Me.SearchNameTextBox.Name = StringTable.GetString679()
        Me.SearchNameTextBox.Size = New System.Drawing.Size(241, 21)
        Me.SearchNameTextBox.TabIndex = 1
        '
        'ProductGrid
        '
        Me.ProductGrid.AllowUserToAddRows = False
        Me.ProductGrid.AllowUserToDeleteRows = False
        Me.ProductGrid.AllowUserToResizeColumns = False
        Me.ProductGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.ProductGrid.BackgroundColor = System.Drawing.Color.White
        Me.ProductGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ProductGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ProductGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ProductGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductIdColumn, Me.ProductCodeColumn, Me.ProductNameColumn, Me.UnitColumn, Me.SalePriceColumn, Me.SaleDiscountColumn, Me.SaleDiscountPriceColumn, Me.NonStockColumn, Me.CreatedByColumn, Me.ModifiedByColumn, Me.DateModifiedColumn, Me.DateCreatedColumn})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProductGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.ProductGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProductGrid.EnableHeadersVisualStyles = False
        Me.ProductGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ProductGrid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProductGrid.Location = New System.Drawing.Point(0, 44)
        Me.ProductGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.ProductGrid.MultiSelect = False
        Me.ProductGrid.Name = StringTable.GetString74()
        Me.ProductGrid.ReadOnly = True
        Me.ProductGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.Format = StringTable.GetString75()
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ProductGrid.RowHeadersVisible = False
        Me.ProductGrid.RowHeadersWidth = 24
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProductGrid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ProductGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProductGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProductGrid.Size = New System.Drawing.Size(664, 428)
        Me.ProductGrid.StandardTab = True
        Me.ProductGrid.TabIndex = 2
        '
        'ProductIdColumn
        '
        Me.ProductIdColumn.DataPropertyName = StringTable.GetString258()
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle5.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.NullValue = StringTable.GetString50()
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductIdColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.ProductIdColumn.HeaderText = StringTable.GetString102()
        Me.ProductIdColumn.MinimumWidth = 20
        Me.ProductIdColumn.Name = StringTable.GetString258()
        Me.ProductIdColumn.ReadOnly = True
        Me.ProductIdColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProductIdColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ProductIdColumn.ToolTipText = StringTable.GetString103()
        Me.ProductIdColumn.Visible = False
        '
        'ProductCodeColumn
        '
        Me.ProductCodeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ProductCodeColumn.DataPropertyName = StringTable.GetString259()
        Me.ProductCodeColumn.FillWeight = 10.0!
        Me.ProductCodeColumn.HeaderText = StringTable.GetString260()
        Me.ProductCodeColumn.Name = StringTable.GetString259()
        Me.ProductCodeColumn.ReadOnly = True
        Me.ProductCodeColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ProductNameColumn
        '
        Me.ProductNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ProductNameColumn.DataPropertyName = StringTable.GetString261()
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.ProductNameColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ProductNameColumn.FillWeight = 300.0!
        Me.ProductNameColumn.HeaderText = StringTable.GetString262()
        Me.ProductNameColumn.MaxInputLength = 250
        Me.ProductNameColumn.MinimumWidth = 220
        Me.ProductNameColumn.Name = StringTable.GetString261()
        Me.ProductNameColumn.ReadOnly = True
        Me.ProductNameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ProductNameColumn.Width = 240
        '
        'UnitColumn
        '
        Me.UnitColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.UnitColumn.DataPropertyName = StringTable.CachedString1002()
        Me.UnitColumn.HeaderText = StringTable.CachedString1081()
        Me.UnitColumn.Name = StringTable.CachedString1002()
        Me.UnitColumn.ReadOnly = True
        Me.UnitColumn.Width = 50
        '
        'SalePriceColumn
        '
        Me.SalePriceColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SalePriceColumn.DataPropertyName = StringTable.CachedString1003()
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = StringTable.GetString75()
        DataGridViewCellStyle7.NullValue = StringTable.GetString50()
        Me.SalePriceColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.SalePriceColumn.HeaderText = StringTable.CachedString1082()
        Me.SalePriceColumn.MaxInputLength = 6
        Me.SalePriceColumn.Name = StringTable.CachedString1003()
        Me.SalePriceColumn.ReadOnly = True
        Me.SalePriceColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SalePriceColumn.Width = 90
        '
        'SaleDiscountColumn
        '
        Me.SaleDiscountColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SaleDiscountColumn.DataPropertyName = StringTable.CachedString1004()
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle8.NullValue = StringTable.GetString50()
        Me.SaleDiscountColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.SaleDiscountColumn.FillWeight = 120.0!
        Me.SaleDiscountColumn.HeaderText = StringTable.CachedString1083()
        Me.SaleDiscountColumn.MaxInputLength = 5
        Me.SaleDiscountColumn.MinimumWidth = 50
        Me.SaleDiscountColumn.Name = StringTable.CachedString1004()
        Me.SaleDiscountColumn.ReadOnly = True
        Me.SaleDiscountColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SaleDiscountColumn.Width = 50
        '
        'SaleDiscountPriceColumn
        '
        Me.SaleDiscountPriceColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SaleDiscountPriceColumn.DataPropertyName = StringTable.CachedString1005()
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SaleDiscountPriceColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.SaleDiscountPriceColumn.HeaderText = StringTable.CachedString1084()
        Me.SaleDiscountPriceColumn.Name = StringTable.CachedString1005()
        Me.SaleDiscountPriceColumn.ReadOnly = True
        Me.SaleDiscountPriceColumn.Width = 85
        '
        'NonStockColumn
        '
        Me.NonStockColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NonStockColumn.DataPropertyName = StringTable.CachedString1085()
        Me.NonStockColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NonStockColumn.HeaderText = StringTable.CachedString1086()
        Me.NonStockColumn.Name = StringTable.CachedString1085()
        Me.NonStockColumn.ReadOnly = True
        '
        'CreatedByColumn
        '
        Me.CreatedByColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CreatedByColumn.DataPropertyName = StringTable.CachedString1087()
        Me.CreatedByColumn.HeaderText = StringTable.CachedString1088()
        Me.CreatedByColumn.Name = StringTable.CachedString1087()
        Me.CreatedByColumn.ReadOnly = True
        Me.CreatedByColumn.Visible = False
        '
        'ModifiedByColumn
        '
        Me.ModifiedByColumn.DataPropertyName = StringTable.CachedString1089()
        Me.ModifiedByColumn.HeaderText = StringTable.CachedString1090()
        Me.ModifiedByColumn.Name = StringTable.CachedString1089()
        Me.ModifiedByColumn.ReadOnly = True
        Me.ModifiedByColumn.Visible = False
        '
        'DateModifiedColumn
        '
        Me.DateModifiedColumn.DataPropertyName = StringTable.GetString701()
        Me.DateModifiedColumn.HeaderText = StringTable.GetString702()
        Me.DateModifiedColumn.Name = StringTable.GetString701()
        Me.DateModifiedColumn.ReadOnly = True
        Me.DateModifiedColumn.Visible = False
        '
        'DateCreatedColumn
        '
        Me.DateCreatedColumn.DataPropertyName = StringTable.GetString143()
        Me.DateCreatedColumn.HeaderText = StringTable.GetString703()
        Me.DateCreatedColumn.Name = StringTable.GetString143()
        Me.DateCreatedColumn.ReadOnly = True
        Me.DateCreatedColumn.Visible = False
        '
        'SearchCodeTextBox
        '
        Me.SearchCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchCodeTextBox.Location = New System.Drawing.Point(0, 0)
        Me.SearchCodeTextBox.Name = StringTable.GetString704()
        Me.SearchCodeTextBox.Size = New System.Drawing.Size(102, 21)
        Me.SearchCodeTextBox.TabIndex = 0
        '
        'MenuBar
        '
        Me.MenuBar.Font = New System.Drawing.Font(StringTable.GetString145(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMainMenuItem, Me.ViewItem})
        Me.MenuBar.Location = New System.Drawing.Point(0, 0)
        Me.MenuBar.Name = StringTable.GetString158()
        Me.MenuBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuBar.Size = New System.Drawing.Size(664, 28)
        Me.MenuBar.TabIndex = 3
        Me.MenuBar.Text = StringTable.GetString159()
        '
        'FileMainMenuItem
        '
        Me.FileMainMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewItem, Me.EditItem, Me.DeleteItem, Me.MenuSeparator2, Me.PrintItem, Me.MenuSeparator3, Me.CutItem})
        Me.FileMainMenuItem.Image = CType(Global.ImageResources.FileMenuImage(), System.Drawing.Image)
        Me.FileMainMenuItem.Name = StringTable.GetString146()
        Me.FileMainMenuItem.Size = New System.Drawing.Size(60, 24)
        Me.FileMainMenuItem.Text = StringTable.GetString125()
        '
        'NewItem
        '
        Me.NewItem.Image = CType(Global.ImageResources.NewImage(), System.Drawing.Image)
        Me.NewItem.Name = StringTable.GetString728()
        Me.NewItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.NewItem.Size = New System.Drawing.Size(262, 24)
        Me.NewItem.Text = StringTable.GetString127()
        '
        'EditItem
        '
        Me.EditItem.Image = CType(Global.ImageResources.EditImage(), System.Drawing.Image)
        Me.EditItem.Name = StringTable.GetString729()
        Me.EditItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.EditItem.Size = New System.Drawing.Size(262, 24)
        Me.EditItem.Text = StringTable.GetString129()
        '
        'DeleteItem
        '
        Me.DeleteItem.Image = CType(Global.ImageResources.DeleteImage(), System.Drawing.Image)
        Me.DeleteItem.Name = StringTable.GetString151()
        Me.DeleteItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.DeleteItem.Size = New System.Drawing.Size(262, 24)
        Me.DeleteItem.Text = StringTable.GetString120()
        '
        'MenuSeparator2
        '
        Me.MenuSeparator2.Name = StringTable.GetString152()
        Me.MenuSeparator2.Size = New System.Drawing.Size(259, 6)
        '
        'PrintItem
        '
        Me.PrintItem.Image = CType(Global.ImageResources.PrintImage(), System.Drawing.Image)
        Me.PrintItem.Name = StringTable.CachedString1091()
        Me.PrintItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintItem.Size = New System.Drawing.Size(262, 24)
        Me.PrintItem.Text = StringTable.CachedString1092()
        '
        'MenuSeparator3
        '
        Me.MenuSeparator3.Name = StringTable.GetString734()
        Me.MenuSeparator3.Size = New System.Drawing.Size(259, 6)
        '
        'CutItem
        '
        Me.CutItem.Image = CType(Global.ImageResources.CloseMenuImage(), System.Drawing.Image)
        Me.CutItem.Name = StringTable.GetString153()
        Me.CutItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutItem.Size = New System.Drawing.Size(262, 24)
        Me.CutItem.Text = StringTable.GetString123()
        '
        'ViewItem
        '
        Me.ViewItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReloadItem, Me.ConfirmDeleteItem})
        Me.ViewItem.Image = CType(Global.ImageResources.ViewMenuImage(), System.Drawing.Image)
        Me.ViewItem.Name = StringTable.GetString154()
        Me.ViewItem.Size = New System.Drawing.Size(69, 24)
        Me.ViewItem.Text = StringTable.CachedString847()
        '
        'ReloadItem
        '
        Me.ReloadItem.Image = CType(Global.ImageResources.RefreshImage(), System.Drawing.Image)
        Me.ReloadItem.Name = StringTable.GetString155()
        Me.ReloadItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.ReloadItem.Size = New System.Drawing.Size(195, 24)
        Me.ReloadItem.Text = StringTable.GetString156()
        '
        'ConfirmDeleteItem
        '
        Me.ConfirmDeleteItem.Checked = True
        Me.ConfirmDeleteItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ConfirmDeleteItem.Name = StringTable.GetString157()
        Me.ConfirmDeleteItem.Size = New System.Drawing.Size(195, 24)
        Me.ConfirmDeleteItem.Text = StringTable.GetString138()
        '
        'ToolBar
        '
        Me.ToolBar.AllowMerge = False
        Me.ToolBar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolBar.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolBar.ImageScalingSize = New System.Drawing.Size(40, 40)
        Me.ToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewButton, Me.EditButton, Me.DeleteButton, Me.PrintButton, Me.ExitButton})
        Me.ToolBar.Location = New System.Drawing.Point(0, 28)
        Me.ToolBar.Name = StringTable.GetString113()
        Me.ToolBar.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolBar.Size = New System.Drawing.Size(664, 44)
        Me.ToolBar.TabIndex = 4
        '
        'NewButton
        '
        Me.NewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewButton.Image = CType(Global.ImageResources.NewImage(), System.Drawing.Image)
        Me.NewButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewButton.Margin = New System.Windows.Forms.Padding(0)
        Me.NewButton.Name = StringTable.CachedString760()
        Me.NewButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.NewButton.Size = New System.Drawing.Size(44, 44)
        Me.NewButton.Text = StringTable.CachedString1093()
        Me.NewButton.ToolTipText = StringTable.GetString419()
        '
        'EditButton
        '
        Me.EditButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EditButton.Image = CType(Global.ImageResources.EditImage(), System.Drawing.Image)
        Me.EditButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditButton.Margin = New System.Windows.Forms.Padding(0)
        Me.EditButton.Name = StringTable.CachedString761()
        Me.EditButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.EditButton.Size = New System.Drawing.Size(44, 44)
        Me.EditButton.Text = StringTable.CachedString1094()
        Me.EditButton.ToolTipText = StringTable.GetString422()
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Image = CType(Global.ImageResources.DeleteImage(), System.Drawing.Image)
        Me.DeleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.DeleteButton.Name = StringTable.GetString118()
        Me.DeleteButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.DeleteButton.Size = New System.Drawing.Size(44, 44)
        Me.DeleteButton.Text = StringTable.GetString119()
        Me.DeleteButton.ToolTipText = StringTable.GetString120()
        '
        'PrintButton
        '
        Me.PrintButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintButton.Image = CType(Global.ImageResources.PrintImage(), System.Drawing.Image)
        Me.PrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(0)
        Me.PrintButton.Name = StringTable.GetString231()
        Me.PrintButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.PrintButton.Size = New System.Drawing.Size(44, 44)
        Me.PrintButton.Text = StringTable.CachedString1095()
        Me.PrintButton.ToolTipText = StringTable.GetString233()
        '
        'ExitButton
        '
        Me.ExitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExitButton.Image = CType(Global.ImageResources.ExitImage(), System.Drawing.Image)
        Me.ExitButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ExitButton.Name = StringTable.GetString121()
        Me.ExitButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ExitButton.Size = New System.Drawing.Size(44, 44)
        Me.ExitButton.Text = StringTable.GetString122()
        Me.ExitButton.ToolTipText = StringTable.GetString123()
        '
        'ContentPanel
        '
        Me.ContentPanel.Controls.Add(Me.ProductGrid)
        Me.ContentPanel.Controls.Add(Me.SearchCodeTextBox)
        Me.ContentPanel.Controls.Add(Me.SearchNameTextBox)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(0, 72)
        Me.ContentPanel.Name = StringTable.GetString160()
        Me.ContentPanel.Size = New System.Drawing.Size(664, 472)
        Me.ContentPanel.TabIndex = 24
        '
        'ProductListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(664, 544)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.ToolBar)
        Me.Controls.Add(Me.MenuBar)
        Me.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimizeBox = False
        Me.Name = StringTable.CachedString1096()
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = StringTable.CachedString1097()
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ProductGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuBar.ResumeLayout(False)
        Me.MenuBar.PerformLayout()
        Me.ToolBar.ResumeLayout(False)
        Me.ToolBar.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfirmDeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SearchCodeTextBox As System.Windows.Forms.TextBox
    Private WithEvents MenuBar As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMainMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfirmDeleteItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolBar As System.Windows.Forms.ToolStrip
    Friend WithEvents NewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents ProductIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalePriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaleDiscountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaleDiscountPriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NonStockColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CreatedByColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModifiedByColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateModifiedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateCreatedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
