Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.ExitButton = New System.Windows.Forms.ToolStripButton()
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.OptionTwoPanel = New System.Windows.Forms.Panel()
        Me.Option2Grid = New System.Windows.Forms.DataGridView()
        Me.Option2NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Option2FilterColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectOption2Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.MainGrid = New System.Windows.Forms.DataGridView()
        Me.ReportIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportOptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportPeriodColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TabPanel = New System.Windows.Forms.Panel()
        Me.ReportTabs = New System.Windows.Forms.TabControl()
        Me.FirstTabPage = New System.Windows.Forms.TabPage()
        Me.SecondTabPage = New System.Windows.Forms.TabPage()
        Me.ProductGrid = New System.Windows.Forms.DataGridView()
        Me.ProductIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectProductColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SelectProductCheckBox = New System.Windows.Forms.CheckBox()
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
        Me.ProductCodeTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerTabPage = New System.Windows.Forms.TabPage()
        Me.CustomerCodeTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerGrid = New System.Windows.Forms.DataGridView()
        Me.CustomerIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectCustomerColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SelectCustomerCheckBox = New System.Windows.Forms.CheckBox()
        Me.CustomerNameTextBox = New System.Windows.Forms.TextBox()
        Me.DatePanel = New System.Windows.Forms.Panel()
        Me.ToDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ToLabel = New System.Windows.Forms.Label()
        Me.FromDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.FromLabel = New System.Windows.Forms.Label()
        Me.PrintSelectedDateCheckBox = New System.Windows.Forms.CheckBox()
        Me.PeriodPicker = New System.Windows.Forms.DateTimePicker()
        Me.PeriodLabel = New System.Windows.Forms.Label()
        Me.OptionPanel = New System.Windows.Forms.Panel()
        Me.OptionGrid = New System.Windows.Forms.DataGridView()
        Me.OptionNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FilterColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectOptionColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ToolStrip1.SuspendLayout()
        Me.MainLayout.SuspendLayout()
        Me.OptionTwoPanel.SuspendLayout()
        CType(Me.Option2Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridPanel.SuspendLayout()
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPanel.SuspendLayout()
        Me.ReportTabs.SuspendLayout()
        Me.SecondTabPage.SuspendLayout()
        CType(Me.ProductGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomerTabPage.SuspendLayout()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DatePanel.SuspendLayout()
        Me.OptionPanel.SuspendLayout()
        CType(Me.OptionGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowMerge = False
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(40, 40)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintButton, Me.ExitButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = StringTable.GetString113()
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 44)
        Me.ToolStrip1.TabIndex = 28
        Me.ToolStrip1.TabStop = True
        '
        'PrintButton
        '
        Me.PrintButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintButton.Image = CType(ImageResources.PrintIcon(), System.Drawing.Image)
        Me.PrintButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(0)
        Me.PrintButton.Name = StringTable.GetString231()
        Me.PrintButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.PrintButton.Size = New System.Drawing.Size(44, 44)
        Me.PrintButton.Text = StringTable.GetString232()
        Me.PrintButton.ToolTipText = StringTable.GetString233()
        '
        'ExitButton
        '
        Me.ExitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExitButton.Image = CType(ImageResources.ExitIcon(), System.Drawing.Image)
        Me.ExitButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ExitButton.Name = StringTable.GetString121()
        Me.ExitButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ExitButton.Size = New System.Drawing.Size(44, 44)
        Me.ExitButton.Text = StringTable.GetString234()
        Me.ExitButton.ToolTipText = StringTable.GetString123()
        '
        'MainLayout
        '
        Me.MainLayout.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainLayout.ColumnCount = 4
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.0!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.MainLayout.Controls.Add(Me.OptionTwoPanel, 3, 0)
        Me.MainLayout.Controls.Add(Me.GridPanel, 0, 0)
        Me.MainLayout.Controls.Add(Me.TabPanel, 1, 1)
        Me.MainLayout.Controls.Add(Me.DatePanel, 1, 0)
        Me.MainLayout.Controls.Add(Me.OptionPanel, 2, 0)
        Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayout.Location = New System.Drawing.Point(0, 44)
        Me.MainLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.MainLayout.Name = StringTable.GetString235()
        Me.MainLayout.RowCount = 2
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.Size = New System.Drawing.Size(784, 488)
        Me.MainLayout.TabIndex = 29
        '
        'OptionTwoPanel
        '
        Me.OptionTwoPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptionTwoPanel.Controls.Add(Me.Option2Grid)
        Me.OptionTwoPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionTwoPanel.Location = New System.Drawing.Point(618, 1)
        Me.OptionTwoPanel.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.OptionTwoPanel.Name = StringTable.GetString236()
        Me.OptionTwoPanel.Size = New System.Drawing.Size(165, 113)
        Me.OptionTwoPanel.TabIndex = 4
        '
        'Option2Grid
        '
        Me.Option2Grid.AllowUserToAddRows = False
        Me.Option2Grid.AllowUserToDeleteRows = False
        Me.Option2Grid.AllowUserToResizeColumns = False
        Me.Option2Grid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Option2Grid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.Option2Grid.BackgroundColor = System.Drawing.Color.White
        Me.Option2Grid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Option2Grid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Option2Grid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Option2Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Option2Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Option2Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Option2NameColumn, Me.Option2FilterColumn, Me.SelectOption2Column})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Option2Grid.DefaultCellStyle = DataGridViewCellStyle2
        Me.Option2Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Option2Grid.EnableHeadersVisualStyles = False
        Me.Option2Grid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Option2Grid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Option2Grid.Location = New System.Drawing.Point(0, 0)
        Me.Option2Grid.Margin = New System.Windows.Forms.Padding(2)
        Me.Option2Grid.MultiSelect = False
        Me.Option2Grid.Name = StringTable.GetString237()
        Me.Option2Grid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.Format = StringTable.GetString75()
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Option2Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Option2Grid.RowHeadersVisible = False
        Me.Option2Grid.RowHeadersWidth = 24
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Option2Grid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Option2Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Option2Grid.Size = New System.Drawing.Size(165, 113)
        Me.Option2Grid.StandardTab = True
        Me.Option2Grid.TabIndex = 6
        '
        'Option2NameColumn
        '
        Me.Option2NameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Option2NameColumn.DataPropertyName = StringTable.GetString238()
        Me.Option2NameColumn.FillWeight = 75.0!
        Me.Option2NameColumn.HeaderText = StringTable.GetString239()
        Me.Option2NameColumn.Name = StringTable.GetString238()
        Me.Option2NameColumn.ReadOnly = True
        Me.Option2NameColumn.Width = 107
        '
        'Option2FilterColumn
        '
        Me.Option2FilterColumn.DataPropertyName = StringTable.GetString240()
        Me.Option2FilterColumn.HeaderText = StringTable.GetString241()
        Me.Option2FilterColumn.Name = StringTable.GetString240()
        Me.Option2FilterColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Option2FilterColumn.Visible = False
        '
        'SelectOption2Column
        '
        Me.SelectOption2Column.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SelectOption2Column.DataPropertyName = StringTable.GetString242()
        Me.SelectOption2Column.FalseValue = StringTable.GetString243()
        Me.SelectOption2Column.FillWeight = 10.0!
        Me.SelectOption2Column.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectOption2Column.HeaderText = StringTable.GetString244()
        Me.SelectOption2Column.Name = StringTable.GetString242()
        Me.SelectOption2Column.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectOption2Column.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.SelectOption2Column.TrueValue = StringTable.GetString245()
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridPanel.Controls.Add(Me.MainGrid)
        Me.GridPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridPanel.Location = New System.Drawing.Point(1, 1)
        Me.GridPanel.Margin = New System.Windows.Forms.Padding(1)
        Me.GridPanel.Name = StringTable.GetString160()
        Me.MainLayout.SetRowSpan(Me.GridPanel, 2)
        Me.GridPanel.Size = New System.Drawing.Size(264, 486)
        Me.GridPanel.TabIndex = 0
        '
        'MainGrid
        '
        Me.MainGrid.AllowUserToAddRows = False
        Me.MainGrid.AllowUserToDeleteRows = False
        Me.MainGrid.AllowUserToResizeColumns = False
        Me.MainGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MainGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.MainGrid.BackgroundColor = System.Drawing.Color.White
        Me.MainGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MainGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.MainGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle5.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MainGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.MainGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.MainGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReportIdColumn, Me.ReportNameColumn, Me.ReportTypeColumn, Me.ReportOptionColumn, Me.ReportPeriodColumn, Me.CustomColumn})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MainGrid.DefaultCellStyle = DataGridViewCellStyle6
        Me.MainGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainGrid.EnableHeadersVisualStyles = False
        Me.MainGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MainGrid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MainGrid.Location = New System.Drawing.Point(0, 0)
        Me.MainGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.MainGrid.MultiSelect = False
        Me.MainGrid.Name = StringTable.GetString74()
        Me.MainGrid.ReadOnly = True
        Me.MainGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = StringTable.GetString75()
        DataGridViewCellStyle7.NullValue = Nothing
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MainGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.MainGrid.RowHeadersVisible = False
        Me.MainGrid.RowHeadersWidth = 24
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainGrid.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.MainGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MainGrid.Size = New System.Drawing.Size(264, 486)
        Me.MainGrid.StandardTab = True
        Me.MainGrid.TabIndex = 0
        '
        'ReportIdColumn
        '
        Me.ReportIdColumn.DataPropertyName = StringTable.GetString100()
        Me.ReportIdColumn.HeaderText = StringTable.GetString100()
        Me.ReportIdColumn.Name = StringTable.GetString100()
        Me.ReportIdColumn.ReadOnly = True
        Me.ReportIdColumn.Visible = False
        '
        'ReportNameColumn
        '
        Me.ReportNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ReportNameColumn.DataPropertyName = StringTable.GetString104()
        Me.ReportNameColumn.FillWeight = 75.0!
        Me.ReportNameColumn.HeaderText = StringTable.GetString246()
        Me.ReportNameColumn.Name = StringTable.GetString104()
        Me.ReportNameColumn.ReadOnly = True
        Me.ReportNameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ReportTypeColumn
        '
        Me.ReportTypeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ReportTypeColumn.DataPropertyName = StringTable.GetString247()
        Me.ReportTypeColumn.FillWeight = 10.0!
        Me.ReportTypeColumn.HeaderText = StringTable.GetString247()
        Me.ReportTypeColumn.Name = StringTable.GetString247()
        Me.ReportTypeColumn.ReadOnly = True
        Me.ReportTypeColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReportTypeColumn.Visible = False
        Me.ReportTypeColumn.Width = 85
        '
        'ReportOptionColumn
        '
        Me.ReportOptionColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ReportOptionColumn.DataPropertyName = StringTable.GetString248()
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.ReportOptionColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.ReportOptionColumn.FillWeight = 210.0!
        Me.ReportOptionColumn.HeaderText = StringTable.GetString249()
        Me.ReportOptionColumn.MaxInputLength = 250
        Me.ReportOptionColumn.Name = StringTable.GetString248()
        Me.ReportOptionColumn.ReadOnly = True
        Me.ReportOptionColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ReportOptionColumn.Visible = False
        Me.ReportOptionColumn.Width = 210
        '
        'ReportPeriodColumn
        '
        Me.ReportPeriodColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ReportPeriodColumn.DataPropertyName = StringTable.GetString250()
        Me.ReportPeriodColumn.HeaderText = StringTable.GetString250()
        Me.ReportPeriodColumn.Name = StringTable.GetString250()
        Me.ReportPeriodColumn.ReadOnly = True
        Me.ReportPeriodColumn.Visible = False
        Me.ReportPeriodColumn.Width = 80
        '
        'CustomColumn
        '
        Me.CustomColumn.DataPropertyName = StringTable.GetString106()
        Me.CustomColumn.HeaderText = StringTable.GetString106()
        Me.CustomColumn.Name = StringTable.GetString106()
        Me.CustomColumn.ReadOnly = True
        Me.CustomColumn.Visible = False
        '
        'TabPanel
        '
        Me.TabPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MainLayout.SetColumnSpan(Me.TabPanel, 3)
        Me.TabPanel.Controls.Add(Me.ReportTabs)
        Me.TabPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPanel.Location = New System.Drawing.Point(266, 115)
        Me.TabPanel.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.TabPanel.Name = StringTable.GetString251()
        Me.TabPanel.Size = New System.Drawing.Size(517, 372)
        Me.TabPanel.TabIndex = 2
        '
        'ReportTabs
        '
        Me.ReportTabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.ReportTabs.Controls.Add(Me.FirstTabPage)
        Me.ReportTabs.Controls.Add(Me.SecondTabPage)
        Me.ReportTabs.Controls.Add(Me.CustomerTabPage)
        Me.ReportTabs.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ReportTabs.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportTabs.ItemSize = New System.Drawing.Size(42, 21)
        Me.ReportTabs.Location = New System.Drawing.Point(0, 1)
        Me.ReportTabs.Margin = New System.Windows.Forms.Padding(0)
        Me.ReportTabs.Name = StringTable.GetString252()
        Me.ReportTabs.Padding = New System.Drawing.Point(0, 0)
        Me.ReportTabs.SelectedIndex = 0
        Me.ReportTabs.Size = New System.Drawing.Size(517, 371)
        Me.ReportTabs.TabIndex = 10
        Me.ReportTabs.TabStop = False
        '
        'FirstTabPage
        '
        Me.FirstTabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FirstTabPage.Location = New System.Drawing.Point(4, 25)
        Me.FirstTabPage.Name = StringTable.GetString253()
        Me.FirstTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.FirstTabPage.Size = New System.Drawing.Size(509, 342)
        Me.FirstTabPage.TabIndex = 5
        Me.FirstTabPage.Text = StringTable.GetString254()
        Me.FirstTabPage.UseVisualStyleBackColor = True
        '
        'SecondTabPage
        '
        Me.SecondTabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SecondTabPage.Controls.Add(Me.ProductGrid)
        Me.SecondTabPage.Controls.Add(Me.SelectProductCheckBox)
        Me.SecondTabPage.Controls.Add(Me.ProductNameTextBox)
        Me.SecondTabPage.Controls.Add(Me.ProductCodeTextBox)
        Me.SecondTabPage.Location = New System.Drawing.Point(4, 25)
        Me.SecondTabPage.Name = StringTable.GetString255()
        Me.SecondTabPage.Size = New System.Drawing.Size(509, 342)
        Me.SecondTabPage.TabIndex = 1
        Me.SecondTabPage.Text = StringTable.GetString256()
        Me.SecondTabPage.UseVisualStyleBackColor = True
        '
        'ProductGrid
        '
        Me.ProductGrid.AllowUserToAddRows = False
        Me.ProductGrid.AllowUserToResizeColumns = False
        Me.ProductGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.ProductGrid.BackgroundColor = System.Drawing.Color.White
        Me.ProductGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.ProductGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle10.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.ProductGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ProductGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductIdColumn, Me.ProductCodeColumn, Me.ProductNameColumn, Me.SelectProductColumn})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProductGrid.DefaultCellStyle = DataGridViewCellStyle11
        Me.ProductGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProductGrid.EnableHeadersVisualStyles = False
        Me.ProductGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ProductGrid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProductGrid.Location = New System.Drawing.Point(0, 20)
        Me.ProductGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.ProductGrid.MultiSelect = False
        Me.ProductGrid.Name = StringTable.GetString257()
        Me.ProductGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.Format = StringTable.GetString75()
        DataGridViewCellStyle12.NullValue = Nothing
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProductGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.ProductGrid.RowHeadersVisible = False
        Me.ProductGrid.RowHeadersWidth = 24
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProductGrid.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.ProductGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProductGrid.Size = New System.Drawing.Size(509, 322)
        Me.ProductGrid.StandardTab = True
        Me.ProductGrid.TabIndex = 14
        '
        'ProductIdColumn
        '
        Me.ProductIdColumn.DataPropertyName = StringTable.GetString258()
        Me.ProductIdColumn.HeaderText = StringTable.GetString258()
        Me.ProductIdColumn.Name = StringTable.GetString258()
        Me.ProductIdColumn.Visible = False
        '
        'ProductCodeColumn
        '
        Me.ProductCodeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ProductCodeColumn.DataPropertyName = StringTable.GetString259()
        Me.ProductCodeColumn.FillWeight = 50.0!
        Me.ProductCodeColumn.HeaderText = StringTable.GetString260()
        Me.ProductCodeColumn.MinimumWidth = 100
        Me.ProductCodeColumn.Name = StringTable.GetString259()
        Me.ProductCodeColumn.ReadOnly = True
        Me.ProductCodeColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ProductCodeColumn.Width = 150
        '
        'ProductNameColumn
        '
        Me.ProductNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProductNameColumn.DataPropertyName = StringTable.GetString261()
        Me.ProductNameColumn.FillWeight = 150.0!
        Me.ProductNameColumn.HeaderText = StringTable.GetString262()
        Me.ProductNameColumn.Name = StringTable.GetString261()
        Me.ProductNameColumn.ReadOnly = True
        Me.ProductNameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'SelectProductColumn
        '
        Me.SelectProductColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SelectProductColumn.DataPropertyName = StringTable.GetString263()
        Me.SelectProductColumn.FalseValue = StringTable.GetString243()
        Me.SelectProductColumn.FillWeight = 10.0!
        Me.SelectProductColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectProductColumn.HeaderText = StringTable.GetString244()
        Me.SelectProductColumn.Name = StringTable.GetString263()
        Me.SelectProductColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectProductColumn.TrueValue = StringTable.GetString245()
        Me.SelectProductColumn.Width = 50
        '
        'SelectProductCheckBox
        '
        Me.SelectProductCheckBox.AutoSize = True
        Me.SelectProductCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelectProductCheckBox.Location = New System.Drawing.Point(476, 3)
        Me.SelectProductCheckBox.Name = StringTable.GetString264()
        Me.SelectProductCheckBox.Size = New System.Drawing.Size(13, 12)
        Me.SelectProductCheckBox.TabIndex = 12
        Me.SelectProductCheckBox.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SelectProductCheckBox.UseVisualStyleBackColor = True
        '
        'ProductNameTextBox
        '
        Me.ProductNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProductNameTextBox.Location = New System.Drawing.Point(101, 0)
        Me.ProductNameTextBox.Name = StringTable.GetString265()
        Me.ProductNameTextBox.Size = New System.Drawing.Size(357, 21)
        Me.ProductNameTextBox.TabIndex = 11
        '
        'ProductCodeTextBox
        '
        Me.ProductCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProductCodeTextBox.Location = New System.Drawing.Point(0, 0)
        Me.ProductCodeTextBox.Name = StringTable.GetString266()
        Me.ProductCodeTextBox.Size = New System.Drawing.Size(102, 21)
        Me.ProductCodeTextBox.TabIndex = 10
        '
        'CustomerTabPage
        '
        Me.CustomerTabPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CustomerTabPage.Controls.Add(Me.CustomerCodeTextBox)
        Me.CustomerTabPage.Controls.Add(Me.CustomerGrid)
        Me.CustomerTabPage.Controls.Add(Me.SelectCustomerCheckBox)
        Me.CustomerTabPage.Controls.Add(Me.CustomerNameTextBox)
        Me.CustomerTabPage.Location = New System.Drawing.Point(4, 25)
        Me.CustomerTabPage.Margin = New System.Windows.Forms.Padding(0)
        Me.CustomerTabPage.Name = StringTable.GetString267()
        Me.CustomerTabPage.Size = New System.Drawing.Size(509, 342)
        Me.CustomerTabPage.TabIndex = 4
        Me.CustomerTabPage.Text = StringTable.GetString268()
        Me.CustomerTabPage.UseVisualStyleBackColor = True
        '
        'CustomerCodeTextBox
        '
        Me.CustomerCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerCodeTextBox.Location = New System.Drawing.Point(301, 0)
        Me.CustomerCodeTextBox.Name = StringTable.GetString269()
        Me.CustomerCodeTextBox.Size = New System.Drawing.Size(151, 21)
        Me.CustomerCodeTextBox.TabIndex = 21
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
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle14.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.CustomerGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.CustomerGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerIdColumn, Me.CustomerNameColumn, Me.CustomerCodeColumn, Me.SelectCustomerColumn})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomerGrid.DefaultCellStyle = DataGridViewCellStyle15
        Me.CustomerGrid.EnableHeadersVisualStyles = False
        Me.CustomerGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CustomerGrid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CustomerGrid.Location = New System.Drawing.Point(0, 20)
        Me.CustomerGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.CustomerGrid.Name = StringTable.GetString270()
        Me.CustomerGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle16.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.Format = StringTable.GetString75()
        DataGridViewCellStyle16.NullValue = Nothing
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.CustomerGrid.RowHeadersVisible = False
        Me.CustomerGrid.RowHeadersWidth = 24
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CustomerGrid.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.CustomerGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomerGrid.Size = New System.Drawing.Size(509, 322)
        Me.CustomerGrid.StandardTab = True
        Me.CustomerGrid.TabIndex = 20
        '
        'CustomerIdColumn
        '
        Me.CustomerIdColumn.DataPropertyName = StringTable.GetString271()
        Me.CustomerIdColumn.HeaderText = StringTable.GetString271()
        Me.CustomerIdColumn.Name = StringTable.GetString271()
        Me.CustomerIdColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CustomerIdColumn.Visible = False
        '
        'CustomerNameColumn
        '
        Me.CustomerNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.CustomerNameColumn.DataPropertyName = StringTable.GetString272()
        Me.CustomerNameColumn.FillWeight = 75.0!
        Me.CustomerNameColumn.HeaderText = StringTable.GetString273()
        Me.CustomerNameColumn.Name = StringTable.GetString272()
        Me.CustomerNameColumn.ReadOnly = True
        Me.CustomerNameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CustomerNameColumn.Width = 300
        '
        'CustomerCodeColumn
        '
        Me.CustomerCodeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.CustomerCodeColumn.DataPropertyName = StringTable.GetString274()
        Me.CustomerCodeColumn.HeaderText = StringTable.GetString275()
        Me.CustomerCodeColumn.Name = StringTable.GetString274()
        Me.CustomerCodeColumn.Width = 150
        '
        'SelectCustomerColumn
        '
        Me.SelectCustomerColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SelectCustomerColumn.DataPropertyName = StringTable.GetString276()
        Me.SelectCustomerColumn.FalseValue = StringTable.GetString243()
        Me.SelectCustomerColumn.FillWeight = 10.0!
        Me.SelectCustomerColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectCustomerColumn.HeaderText = StringTable.GetString244()
        Me.SelectCustomerColumn.Name = StringTable.GetString276()
        Me.SelectCustomerColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectCustomerColumn.TrueValue = StringTable.GetString245()
        '
        'SelectCustomerCheckBox
        '
        Me.SelectCustomerCheckBox.AutoSize = True
        Me.SelectCustomerCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SelectCustomerCheckBox.Location = New System.Drawing.Point(474, 3)
        Me.SelectCustomerCheckBox.Name = StringTable.GetString277()
        Me.SelectCustomerCheckBox.Size = New System.Drawing.Size(13, 12)
        Me.SelectCustomerCheckBox.TabIndex = 18
        Me.SelectCustomerCheckBox.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SelectCustomerCheckBox.UseVisualStyleBackColor = True
        '
        'CustomerNameTextBox
        '
        Me.CustomerNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerNameTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CustomerNameTextBox.Name = StringTable.GetString278()
        Me.CustomerNameTextBox.Size = New System.Drawing.Size(302, 21)
        Me.CustomerNameTextBox.TabIndex = 17
        '
        'DatePanel
        '
        Me.DatePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DatePanel.Controls.Add(Me.ToDatePicker)
        Me.DatePanel.Controls.Add(Me.ToLabel)
        Me.DatePanel.Controls.Add(Me.FromDatePicker)
        Me.DatePanel.Controls.Add(Me.FromLabel)
        Me.DatePanel.Controls.Add(Me.PrintSelectedDateCheckBox)
        Me.DatePanel.Controls.Add(Me.PeriodPicker)
        Me.DatePanel.Controls.Add(Me.PeriodLabel)
        Me.DatePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DatePanel.Location = New System.Drawing.Point(266, 1)
        Me.DatePanel.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.DatePanel.Name = StringTable.GetString279()
        Me.DatePanel.Size = New System.Drawing.Size(187, 113)
        Me.DatePanel.TabIndex = 1
        '
        'ToDatePicker
        '
        Me.ToDatePicker.CustomFormat = StringTable.GetString224()
        Me.ToDatePicker.Enabled = False
        Me.ToDatePicker.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ToDatePicker.Location = New System.Drawing.Point(77, 85)
        Me.ToDatePicker.Name = StringTable.GetString280()
        Me.ToDatePicker.ShowUpDown = True
        Me.ToDatePicker.Size = New System.Drawing.Size(99, 21)
        Me.ToDatePicker.TabIndex = 4
        '
        'ToLabel
        '
        Me.ToLabel.AutoSize = True
        Me.ToLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToLabel.Location = New System.Drawing.Point(31, 89)
        Me.ToLabel.Name = StringTable.GetString281()
        Me.ToLabel.Size = New System.Drawing.Size(41, 13)
        Me.ToLabel.TabIndex = 36
        Me.ToLabel.Text = StringTable.GetString282()
        '
        'FromDatePicker
        '
        Me.FromDatePicker.CustomFormat = StringTable.GetString224()
        Me.FromDatePicker.Enabled = False
        Me.FromDatePicker.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FromDatePicker.Location = New System.Drawing.Point(77, 58)
        Me.FromDatePicker.Name = StringTable.GetString283()
        Me.FromDatePicker.ShowUpDown = True
        Me.FromDatePicker.Size = New System.Drawing.Size(99, 21)
        Me.FromDatePicker.TabIndex = 3
        '
        'FromLabel
        '
        Me.FromLabel.AutoSize = True
        Me.FromLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromLabel.Location = New System.Drawing.Point(31, 62)
        Me.FromLabel.Name = StringTable.GetString284()
        Me.FromLabel.Size = New System.Drawing.Size(26, 13)
        Me.FromLabel.TabIndex = 35
        Me.FromLabel.Text = StringTable.GetString285()
        '
        'PrintSelectedDateCheckBox
        '
        Me.PrintSelectedDateCheckBox.AutoSize = True
        Me.PrintSelectedDateCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PrintSelectedDateCheckBox.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSelectedDateCheckBox.Location = New System.Drawing.Point(15, 35)
        Me.PrintSelectedDateCheckBox.Name = StringTable.GetString286()
        Me.PrintSelectedDateCheckBox.Size = New System.Drawing.Size(147, 17)
        Me.PrintSelectedDateCheckBox.TabIndex = 2
        Me.PrintSelectedDateCheckBox.Text = StringTable.GetString287()
        Me.PrintSelectedDateCheckBox.UseVisualStyleBackColor = True
        '
        'PeriodPicker
        '
        Me.PeriodPicker.CustomFormat = StringTable.GetString288()
        Me.PeriodPicker.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodPicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.PeriodPicker.Location = New System.Drawing.Point(65, 7)
        Me.PeriodPicker.Name = StringTable.GetString289()
        Me.PeriodPicker.ShowUpDown = True
        Me.PeriodPicker.Size = New System.Drawing.Size(87, 21)
        Me.PeriodPicker.TabIndex = 1
        '
        'PeriodLabel
        '
        Me.PeriodLabel.AutoSize = True
        Me.PeriodLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodLabel.Location = New System.Drawing.Point(12, 11)
        Me.PeriodLabel.Name = StringTable.GetString290()
        Me.PeriodLabel.Size = New System.Drawing.Size(50, 13)
        Me.PeriodLabel.TabIndex = 30
        Me.PeriodLabel.Text = StringTable.GetString291()
        '
        'OptionPanel
        '
        Me.OptionPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptionPanel.Controls.Add(Me.OptionGrid)
        Me.OptionPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionPanel.Location = New System.Drawing.Point(454, 1)
        Me.OptionPanel.Margin = New System.Windows.Forms.Padding(0, 1, 1, 1)
        Me.OptionPanel.Name = StringTable.GetString292()
        Me.OptionPanel.Size = New System.Drawing.Size(163, 113)
        Me.OptionPanel.TabIndex = 3
        '
        'OptionGrid
        '
        Me.OptionGrid.AllowUserToAddRows = False
        Me.OptionGrid.AllowUserToDeleteRows = False
        Me.OptionGrid.AllowUserToResizeColumns = False
        Me.OptionGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.OptionGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.OptionGrid.BackgroundColor = System.Drawing.Color.White
        Me.OptionGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OptionGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.OptionGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle18.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OptionGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.OptionGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.OptionGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OptionNameColumn, Me.FilterColumn, Me.SelectOptionColumn})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle19.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OptionGrid.DefaultCellStyle = DataGridViewCellStyle19
        Me.OptionGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionGrid.EnableHeadersVisualStyles = False
        Me.OptionGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OptionGrid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OptionGrid.Location = New System.Drawing.Point(0, 0)
        Me.OptionGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.OptionGrid.MultiSelect = False
        Me.OptionGrid.Name = StringTable.GetString293()
        Me.OptionGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.Format = StringTable.GetString75()
        DataGridViewCellStyle20.NullValue = Nothing
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OptionGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.OptionGrid.RowHeadersVisible = False
        Me.OptionGrid.RowHeadersWidth = 24
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionGrid.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.OptionGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OptionGrid.Size = New System.Drawing.Size(163, 113)
        Me.OptionGrid.StandardTab = True
        Me.OptionGrid.TabIndex = 5
        '
        'OptionNameColumn
        '
        Me.OptionNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.OptionNameColumn.DataPropertyName = StringTable.GetString294()
        Me.OptionNameColumn.FillWeight = 75.0!
        Me.OptionNameColumn.HeaderText = StringTable.GetString239()
        Me.OptionNameColumn.Name = StringTable.GetString294()
        Me.OptionNameColumn.ReadOnly = True
        Me.OptionNameColumn.Width = 107
        '
        'FilterColumn
        '
        Me.FilterColumn.DataPropertyName = StringTable.GetString241()
        Me.FilterColumn.HeaderText = StringTable.GetString241()
        Me.FilterColumn.Name = StringTable.GetString241()
        Me.FilterColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FilterColumn.Visible = False
        '
        'SelectOptionColumn
        '
        Me.SelectOptionColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SelectOptionColumn.DataPropertyName = StringTable.GetString295()
        Me.SelectOptionColumn.FalseValue = StringTable.GetString243()
        Me.SelectOptionColumn.FillWeight = 10.0!
        Me.SelectOptionColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectOptionColumn.HeaderText = StringTable.GetString244()
        Me.SelectOptionColumn.Name = StringTable.GetString295()
        Me.SelectOptionColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SelectOptionColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.SelectOptionColumn.TrueValue = StringTable.GetString245()
        '
        'ReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 532)
        Me.Controls.Add(Me.MainLayout)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.GetString296()
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = StringTable.GetString297()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MainLayout.ResumeLayout(False)
        Me.OptionTwoPanel.ResumeLayout(False)
        CType(Me.Option2Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridPanel.ResumeLayout(False)
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPanel.ResumeLayout(False)
        Me.ReportTabs.ResumeLayout(False)
        Me.SecondTabPage.ResumeLayout(False)
        Me.SecondTabPage.PerformLayout()
        CType(Me.ProductGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomerTabPage.ResumeLayout(False)
        Me.CustomerTabPage.PerformLayout()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DatePanel.ResumeLayout(False)
        Me.DatePanel.PerformLayout()
        Me.OptionPanel.ResumeLayout(False)
        CType(Me.OptionGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MainLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OptionTwoPanel As System.Windows.Forms.Panel
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents MainGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TabPanel As System.Windows.Forms.Panel
    Friend WithEvents ReportTabs As System.Windows.Forms.TabControl
    Friend WithEvents DatePanel As System.Windows.Forms.Panel
    Friend WithEvents ToDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents FromDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FromLabel As System.Windows.Forms.Label
    Friend WithEvents PrintSelectedDateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PeriodPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PeriodLabel As System.Windows.Forms.Label
    Friend WithEvents OptionPanel As System.Windows.Forms.Panel
    Friend WithEvents OptionGrid As System.Windows.Forms.DataGridView
    Friend WithEvents FirstTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SecondTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SelectProductCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ProductNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SelectCustomerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CustomerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductGrid As System.Windows.Forms.DataGridView
    Friend WithEvents CustomerGrid As System.Windows.Forms.DataGridView
    Friend WithEvents CustomerCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectCustomerColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ProductIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectProductColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents OptionNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilterColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectOptionColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Option2Grid As System.Windows.Forms.DataGridView
    Friend WithEvents Option2NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Option2FilterColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectOption2Column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ReportIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportOptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportPeriodColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
