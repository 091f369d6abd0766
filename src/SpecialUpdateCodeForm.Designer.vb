Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpecialUpdateCodeForm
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
        Me.SalesmanNameLabel = New System.Windows.Forms.Label()
        Me.SpecialUpdateCodeTextBox = New System.Windows.Forms.TextBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'SalesmanNameLabel
        '
        Me.SalesmanNameLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalesmanNameLabel.Location = New System.Drawing.Point(12, 14)
        Me.SalesmanNameLabel.Name = StringTable.GetString64()
        Me.SalesmanNameLabel.Size = New System.Drawing.Size(227, 33)
        Me.SalesmanNameLabel.TabIndex = 1
        Me.SalesmanNameLabel.Text = StringTable.CachedString840()
        '
        'SpecialUpdateCodeTextBox
        '
        Me.SpecialUpdateCodeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpecialUpdateCodeTextBox.Font = New System.Drawing.Font(StringTable.GetString63(), 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpecialUpdateCodeTextBox.Location = New System.Drawing.Point(15, 50)
        Me.SpecialUpdateCodeTextBox.MaxLength = 100
        Me.SpecialUpdateCodeTextBox.Name = StringTable.CachedString841()
        Me.SpecialUpdateCodeTextBox.Size = New System.Drawing.Size(208, 40)
        Me.SpecialUpdateCodeTextBox.TabIndex = 0
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkButton.Font = New System.Drawing.Font(StringTable.GetString39(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.Image = ImageResources.ok
        Me.OkButton.Location = New System.Drawing.Point(67, 111)
        Me.OkButton.Name = StringTable.GetString40()
        Me.OkButton.Size = New System.Drawing.Size(75, 24)
        Me.OkButton.TabIndex = 1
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
        Me.CancelButton.Font = New System.Drawing.Font(StringTable.GetString39(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Image = ImageResources.cancel
        Me.CancelButton.Location = New System.Drawing.Point(148, 111)
        Me.CancelButton.Name = StringTable.GetString70()
        Me.CancelButton.Size = New System.Drawing.Size(75, 24)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = StringTable.GetString71()
        Me.CancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CancelButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'SpecialUpdateCodeForm
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(239, 147)
        Me.Controls.Add(Me.SpecialUpdateCodeTextBox)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SalesmanNameLabel)
        Me.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.CachedString842()
        Me.Text = StringTable.CachedString843()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SalesmanNameLabel As Windows.Forms.Label
    Friend WithEvents CancelButton As Windows.Forms.Button
    Friend WithEvents OkButton As Windows.Forms.Button
    Friend WithEvents SpecialUpdateCodeTextBox As Windows.Forms.TextBox
End Class
