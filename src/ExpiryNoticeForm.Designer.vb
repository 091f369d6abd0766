Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExpiryNoticeForm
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
        Me.components = New System.ComponentModel.Container()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblEnd_Date = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.lkRegistration = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Image = CType(ImageResources.cancel(), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(272, 142)
        Me.cmdClose.Name = StringTable.GetString211()
        Me.cmdClose.Size = New System.Drawing.Size(84, 27)
        Me.cmdClose.TabIndex = 0
        Me.cmdClose.Text = StringTable.GetString212()
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(StringTable.GetString63(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = StringTable.GetString66()
        Me.Label1.Size = New System.Drawing.Size(295, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = StringTable.GetString213()
        '
        'lblEnd_Date
        '
        Me.lblEnd_Date.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd_Date.ForeColor = System.Drawing.Color.Black
        Me.lblEnd_Date.Location = New System.Drawing.Point(9, 62)
        Me.lblEnd_Date.Name = StringTable.GetString214()
        Me.lblEnd_Date.Size = New System.Drawing.Size(347, 61)
        Me.lblEnd_Date.TabIndex = 5
        Me.lblEnd_Date.Text = StringTable.GetString215()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'OFD
        '
        Me.OFD.FileName = StringTable.GetString216()
        '
        'lkRegistration
        '
        Me.lkRegistration.AutoSize = True
        Me.lkRegistration.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkRegistration.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lkRegistration.Location = New System.Drawing.Point(12, 123)
        Me.lkRegistration.Name = StringTable.GetString217()
        Me.lkRegistration.Size = New System.Drawing.Size(137, 16)
        Me.lkRegistration.TabIndex = 10
        Me.lkRegistration.TabStop = True
        Me.lkRegistration.Text = StringTable.GetString218()
        '
        'ExpiryNoticeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(368, 181)
        Me.Controls.Add(Me.lkRegistration)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblEnd_Date)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font(StringTable.GetString39(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.GetString219()
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = StringTable.GetString220()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblEnd_Date As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lkRegistration As System.Windows.Forms.LinkLabel
End Class
