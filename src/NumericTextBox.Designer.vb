<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NumericTextBox
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(0, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(112, 20)
        Me.Text1.TabIndex = 0
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Desimal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Text1)
        Me.Name = "Desimal"
        Me.Size = New System.Drawing.Size(112, 40)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents Text1 As System.Windows.Forms.TextBox

End Class
