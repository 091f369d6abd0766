<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductEditForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtProduct_Code = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtProduct_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtUnit = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtSale_Price = New NumericTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtSale_Discount = New NumericTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtSale_Discount_Price = New NumericTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = StringTable.GetString260()
        '
        'txtProduct_Code
        '
        Me.txtProduct_Code.Location = New System.Drawing.Point(125, 12)
        Me.txtProduct_Code.Size = New System.Drawing.Size(371, 21)
        Me.txtProduct_Code.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Text = StringTable.GetString262()
        '
        'txtProduct_Name
        '
        Me.txtProduct_Name.Location = New System.Drawing.Point(125, 39)
        Me.txtProduct_Name.Size = New System.Drawing.Size(371, 21)
        Me.txtProduct_Name.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 69)
        Me.Label3.Text = StringTable.CachedString1081()
        '
        'txtUnit
        '
        Me.txtUnit.Location = New System.Drawing.Point(125, 66)
        Me.txtUnit.Size = New System.Drawing.Size(371, 21)
        Me.txtUnit.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 96)
        Me.Label4.Text = StringTable.CachedString1082()
        '
        'TxtSale_Price
        '
        Me.TxtSale_Price.Location = New System.Drawing.Point(125, 93)
        Me.TxtSale_Price.Size = New System.Drawing.Size(120, 21)
        Me.TxtSale_Price.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 123)
        Me.Label5.Text = StringTable.CachedString1083()
        '
        'TxtSale_Discount
        '
        Me.TxtSale_Discount.Location = New System.Drawing.Point(125, 120)
        Me.TxtSale_Discount.Size = New System.Drawing.Size(120, 21)
        Me.TxtSale_Discount.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 150)
        Me.Label6.Text = StringTable.CachedString1084()
        '
        'TxtSale_Discount_Price
        '
        Me.TxtSale_Discount_Price.Location = New System.Drawing.Point(125, 147)
        Me.TxtSale_Discount_Price.Size = New System.Drawing.Size(120, 21)
        Me.TxtSale_Discount_Price.TabIndex = 5
        '
        'btnOK
        '
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOK.Image = ImageResources.GetRefreshImage()
        Me.btnOK.Location = New System.Drawing.Point(336, 184)
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = StringTable.GetString99()
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Image = ImageResources.GetCancelImage()
        Me.btnCancel.Location = New System.Drawing.Point(417, 184)
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = StringTable.GetString71()
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ProductEditForm
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Moccasin
        Me.ClientSize = New System.Drawing.Size(504, 221)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtProduct_Code)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtProduct_Name)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtSale_Price)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtSale_Discount)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtSale_Discount_Price)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = Application.ProductName
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtProduct_Code As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtProduct_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtSale_Price As NumericTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtSale_Discount As NumericTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtSale_Discount_Price As NumericTextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
