Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class YearEndSourceForm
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SalesmanNameLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.SourceGrid = New System.Windows.Forms.DataGridView()
        Me.SourceIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SourceNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SourceDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SourceCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SourceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SalesmanNameLabel
        '
        Me.SalesmanNameLabel.AutoSize = True
        Me.SalesmanNameLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesmanNameLabel.Location = New System.Drawing.Point(12, 14)
        Me.SalesmanNameLabel.Name = StringTable.GetString64()
        Me.SalesmanNameLabel.Size = New System.Drawing.Size(122, 13)
        Me.SalesmanNameLabel.TabIndex = 1
        Me.SalesmanNameLabel.Text = StringTable.GetString65()
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(12, 37)
        Me.DescriptionLabel.Name = StringTable.GetString66()
        Me.DescriptionLabel.Size = New System.Drawing.Size(321, 49)
        Me.DescriptionLabel.TabIndex = 15
        Me.DescriptionLabel.Text = StringTable.GetString67()
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLabel.Location = New System.Drawing.Point(10, 93)
        Me.DateLabel.Name = StringTable.GetString68()
        Me.DateLabel.Size = New System.Drawing.Size(86, 13)
        Me.DateLabel.TabIndex = 17
        Me.DateLabel.Text = StringTable.GetString69()
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkButton.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.Image = ImageResources.Image_OK_01
        Me.OkButton.Location = New System.Drawing.Point(177, 125)
        Me.OkButton.Name = StringTable.GetString40()
        Me.OkButton.Size = New System.Drawing.Size(75, 25)
        Me.OkButton.TabIndex = 18
        Me.OkButton.Text = StringTable.GetString41()
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OkButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OkButton.UseVisualStyleBackColor = False
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Image = ImageResources.Image_Cancel_01
        Me.CancelButton.Location = New System.Drawing.Point(258, 125)
        Me.CancelButton.Name = StringTable.GetString70()
        Me.CancelButton.Size = New System.Drawing.Size(75, 25)
        Me.CancelButton.TabIndex = 19
        Me.CancelButton.Text = StringTable.GetString71()
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'DatePicker
        '
        Me.DatePicker.CustomFormat = StringTable.GetString72()
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePicker.Location = New System.Drawing.Point(102, 89)
        Me.DatePicker.Name = StringTable.GetString73()
        Me.DatePicker.ShowUpDown = True
        Me.DatePicker.Size = New System.Drawing.Size(62, 21)
        Me.DatePicker.TabIndex = 20
        '
        'SourceGrid
        '
        Me.SourceGrid.AllowUserToAddRows = False
        Me.SourceGrid.AllowUserToResizeColumns = False
        Me.SourceGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SourceGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.SourceGrid.BackgroundColor = System.Drawing.Color.White
        Me.SourceGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.SourceGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle7.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SourceGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.SourceGrid.ColumnHeadersHeight = 30
        Me.SourceGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.SourceGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SourceIdColumn, Me.SourceNameColumn, Me.SourceDateColumn, Me.SourceCodeColumn})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SourceGrid.DefaultCellStyle = DataGridViewCellStyle8
        Me.SourceGrid.EnableHeadersVisualStyles = False
        Me.SourceGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SourceGrid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SourceGrid.Location = New System.Drawing.Point(11, 165)
        Me.SourceGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.SourceGrid.Name = StringTable.GetString74()
        Me.SourceGrid.ReadOnly = True
        Me.SourceGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.Format = StringTable.GetString75()
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SourceGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.SourceGrid.RowHeadersVisible = False
        Me.SourceGrid.RowHeadersWidth = 24
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SourceGrid.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.SourceGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SourceGrid.Size = New System.Drawing.Size(322, 351)
        Me.SourceGrid.StandardTab = True
        Me.SourceGrid.TabIndex = 21
        '
        'SourceIdColumn
        '
        Me.SourceIdColumn.DataPropertyName = StringTable.GetString76()
        Me.SourceIdColumn.Frozen = True
        Me.SourceIdColumn.HeaderText = StringTable.GetString76()
        Me.SourceIdColumn.Name = StringTable.GetString76()
        Me.SourceIdColumn.ReadOnly = True
        Me.SourceIdColumn.Visible = False
        '
        'SourceNameColumn
        '
        Me.SourceNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SourceNameColumn.DataPropertyName = StringTable.GetString77()
        Me.SourceNameColumn.HeaderText = StringTable.GetString78()
        Me.SourceNameColumn.MinimumWidth = 100
        Me.SourceNameColumn.Name = StringTable.GetString77()
        Me.SourceNameColumn.ReadOnly = True
        '
        'SourceDateColumn
        '
        Me.SourceDateColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SourceDateColumn.DataPropertyName = StringTable.GetString79()
        Me.SourceDateColumn.FillWeight = 75.0!
        Me.SourceDateColumn.HeaderText = StringTable.GetString80()
        Me.SourceDateColumn.Name = StringTable.GetString79()
        Me.SourceDateColumn.ReadOnly = True
        Me.SourceDateColumn.Width = 85
        '
        'SourceCodeColumn
        '
        Me.SourceCodeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SourceCodeColumn.DataPropertyName = StringTable.GetString81()
        Me.SourceCodeColumn.FillWeight = 10.0!
        Me.SourceCodeColumn.HeaderText = StringTable.GetString82()
        Me.SourceCodeColumn.Name = StringTable.GetString81()
        Me.SourceCodeColumn.ReadOnly = True
        Me.SourceCodeColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'YearEndSourceForm
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(342, 527)
        Me.Controls.Add(Me.SourceGrid)
        Me.Controls.Add(Me.DatePicker)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.SalesmanNameLabel)
        Me.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.GetString83()
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = StringTable.GetString84()
        CType(Me.SourceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SalesmanNameLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SourceGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SourceIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SourceNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SourceDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SourceCodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
