Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TutorialForm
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
        Dim MenuToolStrip As System.Windows.Forms.ToolStrip
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ExitButton = New System.Windows.Forms.ToolStripButton
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNewMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfirmDeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu = New System.Windows.Forms.MenuStrip
        Me.ContentPanel = New System.Windows.Forms.Panel
        Me.TutorialGrid = New System.Windows.Forms.DataGridView
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ViewColumn = New System.Windows.Forms.DataGridViewButtonColumn
        Me.UrlColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        MenuToolStrip = New System.Windows.Forms.ToolStrip
        MenuToolStrip.SuspendLayout()
        Me.Mnu.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        CType(Me.TutorialGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuToolStrip
        '
        MenuToolStrip.AllowMerge = False
        MenuToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        MenuToolStrip.Font = New System.Drawing.Font(StringTable.GetString63(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MenuToolStrip.GripMargin = New System.Windows.Forms.Padding(0)
        MenuToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        MenuToolStrip.ImageScalingSize = New System.Drawing.Size(40, 40)
        MenuToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitButton})
        MenuToolStrip.Location = New System.Drawing.Point(0, 24)
        MenuToolStrip.Name = StringTable.GetString113()
        MenuToolStrip.Padding = New System.Windows.Forms.Padding(0)
        MenuToolStrip.Size = New System.Drawing.Size(346, 44)
        MenuToolStrip.TabIndex = 3
        MenuToolStrip.TabStop = True
        '
        'ExitButton
        '
        Me.ExitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExitButton.Image = ImageResources.el()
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
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewMenuItem, Me.EditMenuItem, Me.DeleteMenuItem, Me.MenuSeparator, Me.ExitMenuItem})
        Me.FileMenuItem.Name = StringTable.GetString124()
        Me.FileMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileMenuItem.Text = StringTable.GetString125()
        '
        'AddNewMenuItem
        '
        Me.AddNewMenuItem.Name = StringTable.GetString126()
        Me.AddNewMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.AddNewMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AddNewMenuItem.Text = StringTable.GetString127()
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
        'MenuSeparator
        '
        Me.MenuSeparator.Name = StringTable.GetString132()
        Me.MenuSeparator.Size = New System.Drawing.Size(149, 6)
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
        Me.ViewMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfirmDeleteMenuItem, Me.RefreshToolStripMenuItem})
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
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = StringTable.GetString139()
        Me.RefreshToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.RefreshToolStripMenuItem.Text = StringTable.GetString140()
        '
        'ToolsMenuItem
        '
        Me.ToolsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseMenuItem})
        Me.ToolsMenuItem.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsMenuItem.Name = StringTable.GetString146()
        Me.ToolsMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.ToolsMenuItem.Text = StringTable.GetString125()
        '
        'CloseMenuItem
        '
        Me.CloseMenuItem.Image = ImageResources.el()
        Me.CloseMenuItem.Name = StringTable.GetString153()
        Me.CloseMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.CloseMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.CloseMenuItem.Text = StringTable.GetString134()
        '
        'Mnu
        '
        Me.Mnu.Font = New System.Drawing.Font(StringTable.GetString63(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolsMenuItem})
        Me.Mnu.Location = New System.Drawing.Point(0, 0)
        Me.Mnu.Name = StringTable.GetString158()
        Me.Mnu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Mnu.Size = New System.Drawing.Size(346, 24)
        Me.Mnu.TabIndex = 2
        Me.Mnu.Text = StringTable.GetString159()
        '
        'ContentPanel
        '
        Me.ContentPanel.Controls.Add(Me.TutorialGrid)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(0, 68)
        Me.ContentPanel.Name = StringTable.GetString160()
        Me.ContentPanel.Size = New System.Drawing.Size(346, 293)
        Me.ContentPanel.TabIndex = 30
        '
        'TutorialGrid
        '
        Me.TutorialGrid.AllowUserToAddRows = False
        Me.TutorialGrid.AllowUserToResizeColumns = False
        Me.TutorialGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TutorialGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.TutorialGrid.BackgroundColor = System.Drawing.Color.White
        Me.TutorialGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.TutorialGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TutorialGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TutorialGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TutorialGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameColumn, Me.ViewColumn, Me.UrlColumn})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TutorialGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.TutorialGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TutorialGrid.EnableHeadersVisualStyles = False
        Me.TutorialGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TutorialGrid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TutorialGrid.Location = New System.Drawing.Point(0, 2)
        Me.TutorialGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.TutorialGrid.MultiSelect = False
        Me.TutorialGrid.Name = StringTable.GetString74()
        Me.TutorialGrid.ReadOnly = True
        Me.TutorialGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TutorialGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.TutorialGrid.RowHeadersVisible = False
        Me.TutorialGrid.RowHeadersWidth = 24
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TutorialGrid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.TutorialGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TutorialGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.TutorialGrid.Size = New System.Drawing.Size(346, 291)
        Me.TutorialGrid.StandardTab = True
        Me.TutorialGrid.TabIndex = 30
        '
        'NameColumn
        '
        Me.NameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.Font = New System.Drawing.Font(StringTable.GetString39(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.NameColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.NameColumn.FillWeight = 300.0!
        Me.NameColumn.HeaderText = StringTable.CachedString845()
        Me.NameColumn.MaxInputLength = 250
        Me.NameColumn.Name = StringTable.CachedString846()
        Me.NameColumn.ReadOnly = True
        Me.NameColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ViewColumn
        '
        Me.ViewColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ViewColumn.DataPropertyName = StringTable.GetString35()
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.ButtonFace
        Me.ViewColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ViewColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewColumn.HeaderText = StringTable.CachedString847()
        Me.ViewColumn.Name = StringTable.GetString35()
        Me.ViewColumn.ReadOnly = True
        Me.ViewColumn.Text = StringTable.GetString102()
        Me.ViewColumn.UseColumnTextForButtonValue = True
        Me.ViewColumn.Width = 35
        '
        'UrlColumn
        '
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle7.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.NullValue = StringTable.GetString50()
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UrlColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.UrlColumn.HeaderText = StringTable.CachedString848()
        Me.UrlColumn.MinimumWidth = 20
        Me.UrlColumn.Name = StringTable.CachedString848()
        Me.UrlColumn.ReadOnly = True
        Me.UrlColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UrlColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.UrlColumn.Visible = False
        '
        'TutorialForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(346, 361)
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(MenuToolStrip)
        Me.Controls.Add(Me.Mnu)
        Me.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.Mnu
        Me.MinimizeBox = False
        Me.Name = StringTable.CachedString849()
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = StringTable.CachedString850()
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        MenuToolStrip.ResumeLayout(False)
        MenuToolStrip.PerformLayout()
        Me.Mnu.ResumeLayout(False)
        Me.Mnu.PerformLayout()
        Me.ContentPanel.ResumeLayout(False)
        CType(Me.TutorialGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfirmDeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents Mnu As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents TutorialGrid As System.Windows.Forms.DataGridView
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ViewColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents UrlColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
