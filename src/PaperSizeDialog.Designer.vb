Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class PaperSizeDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PaperNameBox = New System.Windows.Forms.ComboBox
        Me.OkButton = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.HeightLabel = New System.Windows.Forms.Label
        Me.PaperNameLabel = New System.Windows.Forms.Label
        Me.ShadowLabel = New System.Windows.Forms.Label
        Me.PreviewLabel = New System.Windows.Forms.Label
        Me.WidthLabel = New System.Windows.Forms.Label
        Me.LandscapeCheckBox = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'PaperNameBox
        '
        Me.PaperNameBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaperNameBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PaperNameBox.Font = New System.Drawing.Font(StringTable.GetString39, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaperNameBox.FormattingEnabled = True
        Me.PaperNameBox.Location = New System.Drawing.Point(88, 193)
        Me.PaperNameBox.Name = StringTable.GetString1511
        Me.PaperNameBox.Size = New System.Drawing.Size(174, 21)
        Me.PaperNameBox.TabIndex = 0
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkButton.Font = New System.Drawing.Font(StringTable.GetString39, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.Image = ImageResources.Ok_16x16
        Me.OkButton.Location = New System.Drawing.Point(106, 252)
        Me.OkButton.Name = StringTable.GetString40
        Me.OkButton.Size = New System.Drawing.Size(75, 26)
        Me.OkButton.TabIndex = 2
        Me.OkButton.Text = StringTable.GetString41
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OkButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OkButton.UseVisualStyleBackColor = False
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelButton.Font = New System.Drawing.Font(StringTable.GetString39, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Image = ImageResources.Close_16x16
        Me.CancelButton.Location = New System.Drawing.Point(187, 252)
        Me.CancelButton.Name = StringTable.GetString70
        Me.CancelButton.Size = New System.Drawing.Size(75, 26)
        Me.CancelButton.TabIndex = 3
        Me.CancelButton.Text = StringTable.GetString71
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'HeightLabel
        '
        Me.HeightLabel.AutoSize = True
        Me.HeightLabel.Font = New System.Drawing.Font(StringTable.GetString39, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeightLabel.Location = New System.Drawing.Point(20, 102)
        Me.HeightLabel.Name = StringTable.GetString1512
        Me.HeightLabel.Size = New System.Drawing.Size(62, 13)
        Me.HeightLabel.TabIndex = 95
        Me.HeightLabel.Text = StringTable.GetString181
        '
        'PaperNameLabel
        '
        Me.PaperNameLabel.AutoSize = True
        Me.PaperNameLabel.Font = New System.Drawing.Font(StringTable.GetString39, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaperNameLabel.Location = New System.Drawing.Point(7, 196)
        Me.PaperNameLabel.Name = StringTable.GetString184
        Me.PaperNameLabel.Size = New System.Drawing.Size(75, 13)
        Me.PaperNameLabel.TabIndex = 94
        Me.PaperNameLabel.Text = StringTable.GetString1513
        '
        'ShadowLabel
        '
        Me.ShadowLabel.BackColor = System.Drawing.Color.Gray
        Me.ShadowLabel.Font = New System.Drawing.Font(StringTable.GetString39, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShadowLabel.Location = New System.Drawing.Point(112, 62)
        Me.ShadowLabel.Name = StringTable.GetString1514
        Me.ShadowLabel.Size = New System.Drawing.Size(81, 100)
        Me.ShadowLabel.TabIndex = 96
        '
        'PreviewLabel
        '
        Me.PreviewLabel.BackColor = System.Drawing.Color.White
        Me.PreviewLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewLabel.Font = New System.Drawing.Font(StringTable.GetString39, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewLabel.Location = New System.Drawing.Point(103, 50)
        Me.PreviewLabel.Name = StringTable.GetString1515
        Me.PreviewLabel.Size = New System.Drawing.Size(81, 100)
        Me.PreviewLabel.TabIndex = 97
        '
        'WidthLabel
        '
        Me.WidthLabel.AutoSize = True
        Me.WidthLabel.Font = New System.Drawing.Font(StringTable.GetString39, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidthLabel.Location = New System.Drawing.Point(112, 11)
        Me.WidthLabel.Name = StringTable.GetString1516
        Me.WidthLabel.Size = New System.Drawing.Size(62, 13)
        Me.WidthLabel.TabIndex = 100
        Me.WidthLabel.Text = StringTable.GetString181
        '
        'LandscapeCheckBox
        '
        Me.LandscapeCheckBox.AutoSize = True
        Me.LandscapeCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LandscapeCheckBox.Location = New System.Drawing.Point(88, 220)
        Me.LandscapeCheckBox.Name = StringTable.GetString1517
        Me.LandscapeCheckBox.Size = New System.Drawing.Size(77, 17)
        Me.LandscapeCheckBox.TabIndex = 1
        Me.LandscapeCheckBox.Text = StringTable.GetString1518
        Me.LandscapeCheckBox.UseVisualStyleBackColor = True
        '
        'PaperSizeDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(274, 289)
        Me.Controls.Add(Me.LandscapeCheckBox)
        Me.Controls.Add(Me.WidthLabel)
        Me.Controls.Add(Me.PreviewLabel)
        Me.Controls.Add(Me.ShadowLabel)
        Me.Controls.Add(Me.HeightLabel)
        Me.Controls.Add(Me.PaperNameLabel)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.PaperNameBox)
        Me.Font = New System.Drawing.Font(StringTable.GetString39, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.GetString1519
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = StringTable.GetString1520
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PaperNameBox As System.Windows.Forms.ComboBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents PaperNameLabel As System.Windows.Forms.Label
    Friend WithEvents ShadowLabel As System.Windows.Forms.Label
    Friend WithEvents PreviewLabel As System.Windows.Forms.Label
    Friend WithEvents WidthLabel As System.Windows.Forms.Label
    Friend WithEvents LandscapeCheckBox As System.Windows.Forms.CheckBox
End Class
