Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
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
        Me.lblProduct_Name = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblLicense = New System.Windows.Forms.Label()
        Me.lblEnd_Date = New System.Windows.Forms.Label()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.lblSerial_No = New System.Windows.Forms.Label()
        Me.lblStart_Date = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblLicense_Qty = New System.Windows.Forms.Label()
        Me.lblRead_License = New System.Windows.Forms.LinkLabel()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.lkRegistration = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Image = ImageResources.logout
        Me.cmdClose.Location = New System.Drawing.Point(369, 352)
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
        'lblProduct_Name
        '
        Me.lblProduct_Name.AutoSize = True
        Me.lblProduct_Name.Font = New System.Drawing.Font(StringTable.GetString63(), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduct_Name.ForeColor = System.Drawing.Color.Blue
        Me.lblProduct_Name.Location = New System.Drawing.Point(8, 52)
        Me.lblProduct_Name.Name = StringTable.GetString1390()
        Me.lblProduct_Name.Size = New System.Drawing.Size(145, 23)
        Me.lblProduct_Name.TabIndex = 2
        Me.lblProduct_Name.Text = StringTable.GetString1391()
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(12, 96)
        Me.lblVersion.Name = StringTable.GetString1392()
        Me.lblVersion.Size = New System.Drawing.Size(40, 16)
        Me.lblVersion.TabIndex = 3
        Me.lblVersion.Text = StringTable.GetString1393()
        '
        'lblLicense
        '
        Me.lblLicense.AutoSize = True
        Me.lblLicense.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicense.ForeColor = System.Drawing.Color.Black
        Me.lblLicense.Location = New System.Drawing.Point(12, 149)
        Me.lblLicense.Name = StringTable.GetString1394()
        Me.lblLicense.Size = New System.Drawing.Size(101, 16)
        Me.lblLicense.TabIndex = 4
        Me.lblLicense.Text = StringTable.GetString1395()
        '
        'lblEnd_Date
        '
        Me.lblEnd_Date.AutoSize = True
        Me.lblEnd_Date.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnd_Date.ForeColor = System.Drawing.Color.Black
        Me.lblEnd_Date.Location = New System.Drawing.Point(12, 297)
        Me.lblEnd_Date.Name = StringTable.GetString214()
        Me.lblEnd_Date.Size = New System.Drawing.Size(58, 16)
        Me.lblEnd_Date.TabIndex = 5
        Me.lblEnd_Date.Text = StringTable.GetString1396()
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany.ForeColor = System.Drawing.Color.Black
        Me.lblCompany.Location = New System.Drawing.Point(12, 166)
        Me.lblCompany.Name = StringTable.GetString1397()
        Me.lblCompany.Size = New System.Drawing.Size(60, 16)
        Me.lblCompany.TabIndex = 6
        Me.lblCompany.Text = StringTable.GetString1398()
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.Black
        Me.lblAddress.Location = New System.Drawing.Point(12, 183)
        Me.lblAddress.Name = StringTable.GetString1399()
        Me.lblAddress.Size = New System.Drawing.Size(53, 16)
        Me.lblAddress.TabIndex = 7
        Me.lblAddress.Text = StringTable.GetString1400()
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCity.ForeColor = System.Drawing.Color.Black
        Me.lblCity.Location = New System.Drawing.Point(12, 234)
        Me.lblCity.Name = StringTable.GetString1401()
        Me.lblCity.Size = New System.Drawing.Size(28, 16)
        Me.lblCity.TabIndex = 8
        Me.lblCity.Text = StringTable.GetString1402()
        '
        'lblSerial_No
        '
        Me.lblSerial_No.AutoSize = True
        Me.lblSerial_No.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerial_No.ForeColor = System.Drawing.Color.Black
        Me.lblSerial_No.Location = New System.Drawing.Point(12, 122)
        Me.lblSerial_No.Name = StringTable.GetString1403()
        Me.lblSerial_No.Size = New System.Drawing.Size(43, 16)
        Me.lblSerial_No.TabIndex = 9
        Me.lblSerial_No.Text = StringTable.GetString1404()
        '
        'lblStart_Date
        '
        Me.lblStart_Date.AutoSize = True
        Me.lblStart_Date.Font = New System.Drawing.Font(StringTable.GetString63(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStart_Date.ForeColor = System.Drawing.Color.Black
        Me.lblStart_Date.Location = New System.Drawing.Point(12, 276)
        Me.lblStart_Date.Name = StringTable.GetString1405()
        Me.lblStart_Date.Size = New System.Drawing.Size(65, 16)
        Me.lblStart_Date.TabIndex = 11
        Me.lblStart_Date.Text = StringTable.GetString1406()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'lblLicense_Qty
        '
        Me.lblLicense_Qty.AutoSize = True
        Me.lblLicense_Qty.Font = New System.Drawing.Font(StringTable.GetString63(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicense_Qty.ForeColor = System.Drawing.Color.Black
        Me.lblLicense_Qty.Location = New System.Drawing.Point(12, 257)
        Me.lblLicense_Qty.Name = StringTable.GetString1407()
        Me.lblLicense_Qty.Size = New System.Drawing.Size(90, 14)
        Me.lblLicense_Qty.TabIndex = 173
        Me.lblLicense_Qty.Text = StringTable.GetString1408()
        '
        'lblRead_License
        '
        Me.lblRead_License.AutoSize = True
        Me.lblRead_License.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblRead_License.Location = New System.Drawing.Point(12, 344)
        Me.lblRead_License.Name = StringTable.GetString1409()
        Me.lblRead_License.Size = New System.Drawing.Size(322, 16)
        Me.lblRead_License.TabIndex = 172
        Me.lblRead_License.TabStop = True
        Me.lblRead_License.Text = StringTable.GetString1410()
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
        Me.lkRegistration.Location = New System.Drawing.Point(12, 322)
        Me.lkRegistration.Name = StringTable.GetString217()
        Me.lkRegistration.Size = New System.Drawing.Size(375, 16)
        Me.lkRegistration.TabIndex = 10
        Me.lkRegistration.TabStop = True
        Me.lkRegistration.Text = StringTable.GetString1411()
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(465, 391)
        Me.Controls.Add(Me.lblLicense_Qty)
        Me.Controls.Add(Me.lblRead_License)
        Me.Controls.Add(Me.lblStart_Date)
        Me.Controls.Add(Me.lkRegistration)
        Me.Controls.Add(Me.lblSerial_No)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblEnd_Date)
        Me.Controls.Add(Me.lblLicense)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblProduct_Name)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font(StringTable.GetString39(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.GetString1418()
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = StringTable.GetString1419()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblProduct_Name As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblLicense As System.Windows.Forms.Label
    Friend WithEvents lblEnd_Date As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblSerial_No As System.Windows.Forms.Label
    Friend WithEvents lblStart_Date As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblLicense_Qty As System.Windows.Forms.Label
    Friend WithEvents lblRead_License As System.Windows.Forms.LinkLabel
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lkRegistration As System.Windows.Forms.LinkLabel
End Class
