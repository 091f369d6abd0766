Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerEditForm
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
        Me.txtCustomer_Name = New System.Windows.Forms.TextBox()
        Me.lblCustomer_Name = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCustomer_Address = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtContact = New System.Windows.Forms.TextBox()
        Me.txtDue_Day = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCustomer_NPWP = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.TxtCredit_Limit = New NumericTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtUnpaid_Invoice_Limit = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.txtDue_Day, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnpaid_Invoice_Limit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCustomer_Name
        '
        Me.txtCustomer_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomer_Name.Location = New System.Drawing.Point(125, 12)
        Me.txtCustomer_Name.MaxLength = 100
        Me.txtCustomer_Name.Name = StringTable.GetString278()
        Me.txtCustomer_Name.Size = New System.Drawing.Size(371, 21)
        Me.txtCustomer_Name.TabIndex = 0
        '
        'lblCustomer_Name
        '
        Me.lblCustomer_Name.AutoSize = True
        Me.lblCustomer_Name.Location = New System.Drawing.Point(12, 14)
        Me.lblCustomer_Name.Name = StringTable.CachedString1051()
        Me.lblCustomer_Name.Size = New System.Drawing.Size(87, 13)
        Me.lblCustomer_Name.TabIndex = 1
        Me.lblCustomer_Name.Text = StringTable.GetString273()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = StringTable.GetString66()
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = StringTable.CachedString1052()
        '
        'txtCustomer_Address
        '
        Me.txtCustomer_Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomer_Address.Location = New System.Drawing.Point(125, 39)
        Me.txtCustomer_Address.MaxLength = 250
        Me.txtCustomer_Address.Multiline = True
        Me.txtCustomer_Address.Name = StringTable.CachedString1053()
        Me.txtCustomer_Address.Size = New System.Drawing.Size(371, 60)
        Me.txtCustomer_Address.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 136)
        Me.Label2.Name = StringTable.GetString68()
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = StringTable.CachedString1024()
        '
        'txtPhone
        '
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone.Location = New System.Drawing.Point(125, 132)
        Me.txtPhone.MaxLength = 30
        Me.txtPhone.Name = StringTable.CachedString1025()
        Me.txtPhone.Size = New System.Drawing.Size(179, 21)
        Me.txtPhone.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 161)
        Me.Label4.Name = StringTable.GetString202()
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = StringTable.CachedString1022()
        '
        'txtContact
        '
        Me.txtContact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContact.Location = New System.Drawing.Point(125, 159)
        Me.txtContact.MaxLength = 30
        Me.txtContact.Name = StringTable.CachedString1026()
        Me.txtContact.Size = New System.Drawing.Size(179, 21)
        Me.txtContact.TabIndex = 4
        '
        'txtDue_Day
        '
        Me.txtDue_Day.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDue_Day.Location = New System.Drawing.Point(125, 186)
        Me.txtDue_Day.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.txtDue_Day.Name = StringTable.CachedString1054()
        Me.txtDue_Day.Size = New System.Drawing.Size(46, 21)
        Me.txtDue_Day.TabIndex = 5
        Me.txtDue_Day.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 188)
        Me.Label6.Name = StringTable.CachedString1055()
        Me.Label6.Size = New System.Drawing.Size(103, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = StringTable.CachedString1056()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(180, 188)
        Me.Label7.Name = StringTable.CachedString1057()
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = StringTable.CachedString1058()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 109)
        Me.Label9.Name = StringTable.CachedString1059()
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = StringTable.CachedString1060()
        '
        'txtCustomer_NPWP
        '
        Me.txtCustomer_NPWP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomer_NPWP.Location = New System.Drawing.Point(125, 105)
        Me.txtCustomer_NPWP.MaxLength = 30
        Me.txtCustomer_NPWP.Name = StringTable.CachedString1061()
        Me.txtCustomer_NPWP.Size = New System.Drawing.Size(179, 21)
        Me.txtCustomer_NPWP.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOK.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Image = ImageResources.GetRefreshImage()
        Me.btnOK.Location = New System.Drawing.Point(336, 272)
        Me.btnOK.Name = StringTable.GetString40()
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = StringTable.GetString99()
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = ImageResources.GetCancelImage()
        Me.btnCancel.Location = New System.Drawing.Point(417, 272)
        Me.btnCancel.Name = StringTable.GetString70()
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = StringTable.GetString71()
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'TxtCredit_Limit
        '
        Me.TxtCredit_Limit.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.TxtCredit_Limit.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtCredit_Limit.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCredit_Limit.ForeColor = System.Drawing.Color.Black
        Me.TxtCredit_Limit.Location = New System.Drawing.Point(113, 20)
        Me.TxtCredit_Limit.MaxLength = CType(0, Byte)
        Me.TxtCredit_Limit.Name = StringTable.CachedString1062()
        Me.TxtCredit_Limit.Size = New System.Drawing.Size(106, 21)
        Me.TxtCredit_Limit.DisplayFormat = Nothing
        Me.TxtCredit_Limit.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 23)
        Me.Label5.Name = StringTable.CachedString1063()
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 209
        Me.Label5.Text = StringTable.CachedString1064()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 50)
        Me.Label8.Name = StringTable.GetString228()
        Me.Label8.Size = New System.Drawing.Size(74, 13)
        Me.Label8.TabIndex = 211
        Me.Label8.Text = StringTable.CachedString1065()
        '
        'txtUnpaid_Invoice_Limit
        '
        Me.txtUnpaid_Invoice_Limit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUnpaid_Invoice_Limit.Location = New System.Drawing.Point(113, 47)
        Me.txtUnpaid_Invoice_Limit.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.txtUnpaid_Invoice_Limit.Name = StringTable.CachedString1066()
        Me.txtUnpaid_Invoice_Limit.Size = New System.Drawing.Size(46, 21)
        Me.txtUnpaid_Invoice_Limit.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtUnpaid_Invoice_Limit)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtCredit_Limit)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(12, 218)
        Me.GroupBox1.Name = StringTable.CachedString1067()
        Me.GroupBox1.Size = New System.Drawing.Size(269, 79)
        Me.GroupBox1.TabIndex = 214
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = StringTable.CachedString1068()
        '
        'CustomerEditForm
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Moccasin
        Me.ClientSize = New System.Drawing.Size(504, 310)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtCustomer_NPWP)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtDue_Day)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtContact)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCustomer_Address)
        Me.Controls.Add(Me.lblCustomer_Name)
        Me.Controls.Add(Me.txtCustomer_Name)
        Me.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.CachedString1069()
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = StringTable.CachedString1070()
        CType(Me.txtDue_Day, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnpaid_Invoice_Limit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCustomer_Name As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomer_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomer_Address As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtDue_Day As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCustomer_NPWP As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents TxtCredit_Limit As NumericTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtUnpaid_Invoice_Limit As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
