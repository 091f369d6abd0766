<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportPreviewForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PB = New System.Windows.Forms.ProgressBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblPB = New System.Windows.Forms.Label()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.btnPage_Setup = New System.Windows.Forms.ToolStripButton()
        Me.btnXDF = New System.Windows.Forms.ToolStripButton()
        Me.btnExcel = New System.Windows.Forms.ToolStripButton()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.cboZoom = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblNum_Pages = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCurrent_Page = New System.Windows.Forms.NumericUpDown()
        Me.Preview_Panel = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.txtCurrent_Page, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Preview_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PB
        '
        Me.PB.Location = New System.Drawing.Point(5, 31)
        Me.PB.Margin = New System.Windows.Forms.Padding(5)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(291, 21)
        Me.PB.Step = 1
        Me.PB.TabIndex = 201
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblPB)
        Me.Panel1.Controls.Add(Me.PB)
        Me.Panel1.Location = New System.Drawing.Point(245, 177)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(303, 59)
        Me.Panel1.TabIndex = 202
        Me.Panel1.Visible = False
        '
        'lblPB
        '
        Me.lblPB.AutoSize = True
        Me.lblPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPB.Location = New System.Drawing.Point(61, 8)
        Me.lblPB.Name = "lblPB"
        Me.lblPB.Size = New System.Drawing.Size(175, 18)
        Me.lblPB.TabIndex = 202
        Me.lblPB.Text = "Menyimpan ke File Excel ..."
        Me.lblPB.UseCompatibleTextRendering = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Controls.Add(Me.cboZoom)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.lblNum_Pages)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txtCurrent_Page)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(792, 47)
        Me.Panel2.TabIndex = 203
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowMerge = False
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(40, 40)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnPrint, Me.btnPage_Setup, Me.btnXDF, Me.btnExcel, Me.btnClose})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(367, 44)
        Me.ToolStrip1.TabIndex = 10
        '
        'btnPrint
        '
        Me.btnPrint.Image = Global.ImageResources.sPrint_
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.btnPrint.Size = New System.Drawing.Size(84, 44)
        Me.btnPrint.Text = "Cetak"
        Me.btnPrint.ToolTipText = "Cetak ke Kertas"
        '
        'btnPage_Setup
        '
        Me.btnPage_Setup.Image = Global.ImageResources.sPage_Setup_
        Me.btnPage_Setup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPage_Setup.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPage_Setup.Name = "btnPage_Setup"
        Me.btnPage_Setup.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.btnPage_Setup.Size = New System.Drawing.Size(113, 44)
        Me.btnPage_Setup.Text = "Page Setup"
        Me.btnPage_Setup.ToolTipText = "Menyiapkan Halaman Cetak"
        '
        'btnXDF
        '
        Me.btnXDF.Image = Global.ImageResources.sPDF_
        Me.btnXDF.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnXDF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnXDF.Margin = New System.Windows.Forms.Padding(0)
        Me.btnXDF.Name = "btnXDF"
        Me.btnXDF.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.btnXDF.Size = New System.Drawing.Size(118, 44)
        Me.btnXDF.Text = "XPS File"
        Me.btnXDF.ToolTipText = "Simpan ke File XPS ( *.xps )"
        Me.btnXDF.Visible = False
        '
        'btnExcel
        '
        Me.btnExcel.Image = Global.ImageResources.sEXCEL_
        Me.btnExcel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExcel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.btnExcel.Size = New System.Drawing.Size(124, 44)
        Me.btnExcel.Text = "Excel File"
        Me.btnExcel.ToolTipText = "Simpan ke File Spread Sheet ( *.xlsx )"
        '
        'btnClose
        '
        Me.btnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnClose.Image = Global.ImageResources.sClose_
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Black
        Me.btnClose.Margin = New System.Windows.Forms.Padding(0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.btnClose.Size = New System.Drawing.Size(44, 44)
        Me.btnClose.Text = "Tutup"
        Me.btnClose.ToolTipText = "Tutup Laporan"
        '
        'cboZoom
        '
        Me.cboZoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZoom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboZoom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZoom.FormattingEnabled = True
        Me.cboZoom.Items.AddRange(New Object() {"Auto", "200%", "150%", "100%", "75%", "50%", "25%"})
        Me.cboZoom.Location = New System.Drawing.Point(709, 10)
        Me.cboZoom.Margin = New System.Windows.Forms.Padding(2)
        Me.cboZoom.Name = "cboZoom"
        Me.cboZoom.Size = New System.Drawing.Size(62, 21)
        Me.cboZoom.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(672, 12)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Zoom"
        '
        'lblNum_Pages
        '
        Me.lblNum_Pages.AutoSize = True
        Me.lblNum_Pages.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum_Pages.Location = New System.Drawing.Point(608, 12)
        Me.lblNum_Pages.Margin = New System.Windows.Forms.Padding(2)
        Me.lblNum_Pages.Name = "lblNum_Pages"
        Me.lblNum_Pages.Size = New System.Drawing.Size(34, 13)
        Me.lblNum_Pages.TabIndex = 5
        Me.lblNum_Pages.Text = ".............."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(521, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Of..."
        '
        'txtCurrent_Page
        '
        Me.txtCurrent_Page.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCurrent_Page.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrent_Page.Location = New System.Drawing.Point(555, 9)
        Me.txtCurrent_Page.Margin = New System.Windows.Forms.Padding(2)
        Me.txtCurrent_Page.Name = "txtCurrent_Page"
        Me.txtCurrent_Page.Size = New System.Drawing.Size(49, 21)
        Me.txtCurrent_Page.TabIndex = 2
        Me.txtCurrent_Page.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCurrent_Page.ThousandsSeparator = True
        Me.txtCurrent_Page.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Preview_Panel
        '
        Me.Preview_Panel.Controls.Add(Me.Panel1)
        Me.Preview_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Preview_Panel.Location = New System.Drawing.Point(0, 47)
        Me.Preview_Panel.Name = "Preview_Panel"
        Me.Preview_Panel.Size = New System.Drawing.Size(792, 489)
        Me.Preview_Panel.TabIndex = 204
        '
        'ReportPreviewForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.ClientSize = New System.Drawing.Size(792, 536)
        Me.Controls.Add(Me.Preview_Panel)
        Me.Controls.Add(Me.Panel2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "ReportPreviewForm"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ReportPreviewForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.txtCurrent_Page, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Preview_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PB As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPB As System.Windows.Forms.Label
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtCurrent_Page As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboZoom As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblNum_Pages As System.Windows.Forms.Label
    Friend WithEvents Preview_Panel As System.Windows.Forms.Panel
    Private WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPage_Setup As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnXDF As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
End Class
