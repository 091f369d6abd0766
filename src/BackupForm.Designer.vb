Imports System.ComponentModel
Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BackupForm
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
    Private components As IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ToolStrip1 As ToolStrip
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Me.BackupButton = New System.Windows.Forms.ToolStripButton()
        Me.RestoreButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.ExitButton = New System.Windows.Forms.ToolStripButton()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfirmDeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupGrid = New System.Windows.Forms.DataGridView()
        Me.FileNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateCreatedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManageMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewItemsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfirmDeleteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenuBar = New System.Windows.Forms.MenuStrip()
        Me.GridPanel = New System.Windows.Forms.Panel()
        ToolStrip1 = New System.Windows.Forms.ToolStrip()
        ToolStrip1.SuspendLayout()
        CType(Me.BackupGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenuBar.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        ToolStrip1.AllowMerge = False
        ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        ToolStrip1.Font = New System.Drawing.Font(StringTable.GetString63(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        ToolStrip1.ImageScalingSize = New System.Drawing.Size(40, 40)
        ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupButton, Me.RestoreButton, Me.DeleteButton, Me.ExitButton})
        ToolStrip1.Location = New System.Drawing.Point(0, 28)
        ToolStrip1.Name = StringTable.GetString113()
        ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        ToolStrip1.Size = New System.Drawing.Size(284, 44)
        ToolStrip1.TabIndex = 3
        ToolStrip1.TabStop = True
        '
        'BackupButton
        '
        Me.BackupButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BackupButton.Image = CType(ImageResources.new1, System.Drawing.Image)
        Me.BackupButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BackupButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BackupButton.Margin = New System.Windows.Forms.Padding(0)
        Me.BackupButton.Name = StringTable.GetString114()
        Me.BackupButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.BackupButton.Padding = New System.Windows.Forms.Padding(4)
        Me.BackupButton.Size = New System.Drawing.Size(44, 44)
        Me.BackupButton.Text = StringTable.GetString115()
        Me.BackupButton.ToolTipText = StringTable.GetString115()
        '
        'RestoreButton
        '
        Me.RestoreButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RestoreButton.Image = CType(ImageResources.edit1, System.Drawing.Image)
        Me.RestoreButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RestoreButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RestoreButton.Margin = New System.Windows.Forms.Padding(0)
        Me.RestoreButton.Name = StringTable.GetString116()
        Me.RestoreButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.RestoreButton.Padding = New System.Windows.Forms.Padding(4)
        Me.RestoreButton.Size = New System.Drawing.Size(44, 44)
        Me.RestoreButton.Text = StringTable.GetString117()
        Me.RestoreButton.ToolTipText = StringTable.GetString117()
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteButton.Image = CType(ImageResources.delete1, System.Drawing.Image)
        Me.DeleteButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DeleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteButton.Margin = New System.Windows.Forms.Padding(0)
        Me.DeleteButton.Name = StringTable.GetString118()
        Me.DeleteButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.DeleteButton.Size = New System.Drawing.Size(44, 44)
        Me.DeleteButton.Text = StringTable.GetString119()
        Me.DeleteButton.ToolTipText = StringTable.GetString120()
        '
        'ExitButton
        '
        Me.ExitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExitButton.Image = CType(ImageResources.[exit], System.Drawing.Image)
        Me.ExitButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(0)
        Me.ExitButton.Name = StringTable.GetString121()
        Me.ExitButton.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ExitButton.Size = New System.Drawing.Size(44, 44)
        Me.ExitButton.Text = StringTable.GetString122()
        Me.ExitButton.ToolTipText = StringTable.GetString123()
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewMenuItem, Me.EditMenuItem, Me.DeleteMenuItem, Me.Separator1, Me.ExitMenuItem})
        Me.FileMenuItem.Name = StringTable.GetString124()
        Me.FileMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileMenuItem.Text = StringTable.GetString125()
        '
        'NewMenuItem
        '
        Me.NewMenuItem.Name = StringTable.GetString126()
        Me.NewMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.NewMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewMenuItem.Text = StringTable.GetString127()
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
        'Separator1
        '
        Me.Separator1.Name = StringTable.GetString132()
        Me.Separator1.Size = New System.Drawing.Size(149, 6)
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
        'BackupGrid
        '
        Me.BackupGrid.AllowUserToAddRows = False
        Me.BackupGrid.AllowUserToResizeColumns = False
        Me.BackupGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.BackupGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.BackupGrid.BackgroundColor = System.Drawing.Color.White
        Me.BackupGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.BackupGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BackupGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.BackupGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.BackupGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FileNameColumn, Me.DateCreatedColumn})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BackupGrid.DefaultCellStyle = DataGridViewCellStyle3
        Me.BackupGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BackupGrid.EnableHeadersVisualStyles = False
        Me.BackupGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BackupGrid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BackupGrid.Location = New System.Drawing.Point(0, -3)
        Me.BackupGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.BackupGrid.Name = StringTable.GetString74()
        Me.BackupGrid.ReadOnly = True
        Me.BackupGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = StringTable.GetString75()
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BackupGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.BackupGrid.RowHeadersVisible = False
        Me.BackupGrid.RowHeadersWidth = 24
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackupGrid.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.BackupGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BackupGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BackupGrid.Size = New System.Drawing.Size(284, 462)
        Me.BackupGrid.StandardTab = True
        Me.BackupGrid.TabIndex = 1
        '
        'FileNameColumn
        '
        Me.FileNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FileNameColumn.DataPropertyName = StringTable.GetString141()
        Me.FileNameColumn.HeaderText = StringTable.GetString142()
        Me.FileNameColumn.Name = StringTable.GetString141()
        Me.FileNameColumn.ReadOnly = True
        '
        'DateCreatedColumn
        '
        Me.DateCreatedColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DateCreatedColumn.DataPropertyName = StringTable.GetString143()
        Me.DateCreatedColumn.HeaderText = StringTable.GetString144()
        Me.DateCreatedColumn.Name = StringTable.GetString143()
        Me.DateCreatedColumn.ReadOnly = True
        Me.DateCreatedColumn.Width = 110
        '
        'ManageMenuItem
        '
        Me.ManageMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupItem, Me.RestoreItem, Me.DeleteItem, Me.Separator2, Me.ExitItem})
        Me.ManageMenuItem.Font = New System.Drawing.Font(StringTable.GetString145(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManageMenuItem.Image = CType(ImageResources.File, System.Drawing.Image)
        Me.ManageMenuItem.Name = StringTable.GetString146()
        Me.ManageMenuItem.Size = New System.Drawing.Size(60, 24)
        Me.ManageMenuItem.Text = StringTable.GetString125()
        '
        'BackupItem
        '
        Me.BackupItem.Image = CType(ImageResources.new1, System.Drawing.Image)
        Me.BackupItem.Name = StringTable.GetString147()
        Me.BackupItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.BackupItem.Size = New System.Drawing.Size(210, 24)
        Me.BackupItem.Text = StringTable.GetString148()
        '
        'RestoreItem
        '
        Me.RestoreItem.Image = CType(ImageResources.edit1, System.Drawing.Image)
        Me.RestoreItem.Name = StringTable.GetString149()
        Me.RestoreItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.RestoreItem.Size = New System.Drawing.Size(210, 24)
        Me.RestoreItem.Text = StringTable.GetString150()
        '
        'DeleteItem
        '
        Me.DeleteItem.Image = CType(ImageResources.delete1, System.Drawing.Image)
        Me.DeleteItem.Name = StringTable.GetString151()
        Me.DeleteItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.DeleteItem.Size = New System.Drawing.Size(210, 24)
        Me.DeleteItem.Text = StringTable.GetString131()
        '
        'Separator2
        '
        Me.Separator2.Name = StringTable.GetString152()
        Me.Separator2.Size = New System.Drawing.Size(207, 6)
        '
        'ExitItem
        '
        Me.ExitItem.Image = CType(ImageResources.exit1, System.Drawing.Image)
        Me.ExitItem.Name = StringTable.GetString153()
        Me.ExitItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitItem.Size = New System.Drawing.Size(210, 24)
        Me.ExitItem.Text = StringTable.GetString123()
        '
        'ViewItemsMenu
        '
        Me.ViewItemsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshItem, Me.ConfirmDeleteItem})
        Me.ViewItemsMenu.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewItemsMenu.Image = CType(ImageResources.Refresh, System.Drawing.Image)
        Me.ViewItemsMenu.Name = StringTable.GetString154()
        Me.ViewItemsMenu.Size = New System.Drawing.Size(58, 24)
        Me.ViewItemsMenu.Text = StringTable.GetString136()
        '
        'RefreshItem
        '
        Me.RefreshItem.Image = CType(ImageResources.refresh1, System.Drawing.Image)
        Me.RefreshItem.Name = StringTable.GetString155()
        Me.RefreshItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshItem.Size = New System.Drawing.Size(180, 22)
        Me.RefreshItem.Text = StringTable.GetString156()
        '
        'ConfirmDeleteItem
        '
        Me.ConfirmDeleteItem.Checked = True
        Me.ConfirmDeleteItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ConfirmDeleteItem.Name = StringTable.GetString157()
        Me.ConfirmDeleteItem.Size = New System.Drawing.Size(180, 22)
        Me.ConfirmDeleteItem.Text = StringTable.GetString138()
        '
        'MainMenuBar
        '
        Me.MainMenuBar.Font = New System.Drawing.Font(StringTable.GetString145(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageMenuItem, Me.ViewItemsMenu})
        Me.MainMenuBar.Location = New System.Drawing.Point(0, 0)
        Me.MainMenuBar.Name = StringTable.GetString158()
        Me.MainMenuBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MainMenuBar.Size = New System.Drawing.Size(284, 28)
        Me.MainMenuBar.TabIndex = 2
        Me.MainMenuBar.Text = StringTable.GetString159()
        '
        'GridPanel
        '
        Me.GridPanel.Controls.Add(Me.BackupGrid)
        Me.GridPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridPanel.Location = New System.Drawing.Point(0, 72)
        Me.GridPanel.Name = StringTable.GetString160()
        Me.GridPanel.Size = New System.Drawing.Size(284, 459)
        Me.GridPanel.TabIndex = 30
        '
        'BackupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(284, 531)
        Me.Controls.Add(Me.GridPanel)
        Me.Controls.Add(ToolStrip1)
        Me.Controls.Add(Me.MainMenuBar)
        Me.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MainMenuBar
        Me.MaximumSize = New System.Drawing.Size(300, 570)
        Me.MinimizeBox = False
        Me.Name = StringTable.GetString161()
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = StringTable.GetString162()
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        ToolStrip1.ResumeLayout(False)
        ToolStrip1.PerformLayout()
        CType(Me.BackupGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenuBar.ResumeLayout(False)
        Me.MainMenuBar.PerformLayout()
        Me.GridPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FileMenuItem As ToolStripMenuItem
    Friend WithEvents NewMenuItem As ToolStripMenuItem
    Friend WithEvents EditMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As ToolStripMenuItem
    Friend WithEvents Separator1 As ToolStripSeparator
    Friend WithEvents ExitMenuItem As ToolStripMenuItem
    Friend WithEvents ViewMenuItem As ToolStripMenuItem
    Friend WithEvents ConfirmDeleteMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshMenuItem As ToolStripMenuItem
    Friend WithEvents BackupGrid As DataGridView
    Friend WithEvents ManageMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteItem As ToolStripMenuItem
    Friend WithEvents Separator2 As ToolStripSeparator
    Friend WithEvents ExitItem As ToolStripMenuItem
    Friend WithEvents ViewItemsMenu As ToolStripMenuItem
    Friend WithEvents RefreshItem As ToolStripMenuItem
    Friend WithEvents ConfirmDeleteItem As ToolStripMenuItem
    Private WithEvents MainMenuBar As MenuStrip
    Friend WithEvents DeleteButton As ToolStripButton
    Friend WithEvents ExitButton As ToolStripButton
    Friend WithEvents GridPanel As Panel
    Friend WithEvents FileNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateCreatedColumn As DataGridViewTextBoxColumn
    Friend WithEvents BackupItem As ToolStripMenuItem
    Friend WithEvents RestoreItem As ToolStripMenuItem
    Friend WithEvents BackupButton As ToolStripButton
    Friend WithEvents RestoreButton As ToolStripButton
End Class
