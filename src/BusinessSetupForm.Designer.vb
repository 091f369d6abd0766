Imports App.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BusinessSetupForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents GeneralTab As System.Windows.Forms.TabPage
    Friend WithEvents BusinessTypeLabel As System.Windows.Forms.Label
    Friend WithEvents SaleTypeLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents BusinessDescription As System.Windows.Forms.TextBox
    Friend WithEvents SaleNote As System.Windows.Forms.TextBox
    Friend WithEvents SaleNoteLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents PageSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents CurrencyName As System.Windows.Forms.TextBox
    Friend WithEvents CurrencyNameLabel As System.Windows.Forms.Label
    Friend WithEvents CurrencyCode As System.Windows.Forms.TextBox
    Friend WithEvents PrimaryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PrimaryLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SecondaryLabel As System.Windows.Forms.Label
    Friend WithEvents TertiaryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TertiaryLabel As System.Windows.Forms.Label
    Friend WithEvents QuaternaryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents QuaternaryLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLine1Box As System.Windows.Forms.TextBox
    Friend WithEvents AddressLine2Box As System.Windows.Forms.TextBox
    Friend WithEvents AddressLine1Label As System.Windows.Forms.Label
    Friend WithEvents AddressLine3Box As System.Windows.Forms.TextBox
    Friend WithEvents AddressLine2Label As System.Windows.Forms.Label
    Friend WithEvents AddressLine3Label As System.Windows.Forms.Label
    Friend WithEvents QuantityUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents WebsiteBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents FaxBox As System.Windows.Forms.TextBox
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents WebsiteLabel As System.Windows.Forms.Label
    Friend WithEvents RegionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RegionLabel As System.Windows.Forms.Label
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents ZipLabel As System.Windows.Forms.Label
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents TaxLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MarginLabel As System.Windows.Forms.Label
    Friend WithEvents RateLabel As System.Windows.Forms.Label
    Friend WithEvents RateUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend DataSaved As Boolean

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.GeneralTab = New System.Windows.Forms.TabPage()
        Me.CompanyLabel = New System.Windows.Forms.Label()
        Me.DiscountFormat = New System.Windows.Forms.ComboBox()
        Me.UseDiscountPercent = New System.Windows.Forms.CheckBox()
        Me.SalePriceTaxIncluded = New System.Windows.Forms.CheckBox()
        Me.AutosaveSalePrice = New System.Windows.Forms.CheckBox()
        Me.TaxIdLabel = New System.Windows.Forms.Label()
        Me.TaxId = New System.Windows.Forms.TextBox()
        Me.companyAddress = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.VatFormat = New System.Windows.Forms.ComboBox()
        Me.CompanyNameBox = New System.Windows.Forms.TextBox()
        Me.PriceLabel = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.VatTextBox = New NumericTextBox()
        Me.QuantityFormat = New System.Windows.Forms.ComboBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.CurrencyName = New System.Windows.Forms.TextBox()
        Me.SaleDueDay = New System.Windows.Forms.NumericUpDown()
        Me.SpacingLabel = New System.Windows.Forms.Label()
        Me.CurrencyNameLabel = New System.Windows.Forms.Label()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.CurrencyCode = New System.Windows.Forms.TextBox()
        Me.QuantityLabel = New System.Windows.Forms.Label()
        Me.SaleNoteLabel = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.PageSize = New System.Windows.Forms.NumericUpDown()
        Me.SaleNote = New System.Windows.Forms.TextBox()
        Me.CurrencyFormat = New System.Windows.Forms.ComboBox()
        Me.BusinessDescription = New System.Windows.Forms.TextBox()
        Me.DateFormat = New System.Windows.Forms.ComboBox()
        Me.BusinessTypeLabel = New System.Windows.Forms.Label()
        Me.SaleTypeLabel = New System.Windows.Forms.Label()
        Me.FormatLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.CustomerNameLabel = New System.Windows.Forms.Label()
        Me.PrimaryComboBox = New System.Windows.Forms.ComboBox()
        Me.PrimaryLabel = New System.Windows.Forms.Label()
        Me.SecondaryComboBox = New System.Windows.Forms.ComboBox()
        Me.SecondaryLabel = New System.Windows.Forms.Label()
        Me.TertiaryComboBox = New System.Windows.Forms.ComboBox()
        Me.TertiaryLabel = New System.Windows.Forms.Label()
        Me.QuaternaryComboBox = New System.Windows.Forms.ComboBox()
        Me.QuaternaryLabel = New System.Windows.Forms.Label()
        Me.AddressLine1Box = New System.Windows.Forms.TextBox()
        Me.AddressLine2Box = New System.Windows.Forms.TextBox()
        Me.AddressLine1Label = New System.Windows.Forms.Label()
        Me.AddressLine3Box = New System.Windows.Forms.TextBox()
        Me.AddressLine2Label = New System.Windows.Forms.Label()
        Me.AddressLine3Label = New System.Windows.Forms.Label()
        Me.QuantityUpDown = New System.Windows.Forms.NumericUpDown()
        Me.PhoneBox = New System.Windows.Forms.TextBox()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.EmailBox = New System.Windows.Forms.TextBox()
        Me.WebsiteBox = New System.Windows.Forms.TextBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.FaxBox = New System.Windows.Forms.TextBox()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.WebsiteLabel = New System.Windows.Forms.Label()
        Me.RegionComboBox = New System.Windows.Forms.ComboBox()
        Me.RegionLabel = New System.Windows.Forms.Label()
        Me.CountryLabel = New System.Windows.Forms.Label()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.ZipLabel = New System.Windows.Forms.Label()
        Me.CityLabel = New System.Windows.Forms.Label()
        Me.StateLabel = New System.Windows.Forms.Label()
        Me.TaxLabel = New System.Windows.Forms.Label()
        Me.DiscountLabel = New System.Windows.Forms.Label()
        Me.DiscountUpDown = New System.Windows.Forms.NumericUpDown()
        Me.MarginLabel = New System.Windows.Forms.Label()
        Me.RateLabel = New System.Windows.Forms.Label()
        Me.RateUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.MinimalInputDate = New System.Windows.Forms.DateTimePicker()
        Me.InputDateLabel = New System.Windows.Forms.Label()
        Me.MinimalSearchingDate = New System.Windows.Forms.DateTimePicker()
        Me.SearchingDateLabel = New System.Windows.Forms.Label()
        Me.MainTabs.SuspendLayout()
        Me.GeneralTab.SuspendLayout()
        CType(Me.SaleDueDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PageSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QuantityUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.GeneralTab)
        Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainTabs.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabs.Location = New System.Drawing.Point(0, 0)
        Me.MainTabs.Name = StringTable.GetString1159()
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(871, 380)
        Me.MainTabs.TabIndex = 8
        '
        'GeneralTab
        '
        Me.GeneralTab.BackColor = System.Drawing.Color.Moccasin
        Me.GeneralTab.Controls.Add(Me.MinimalSearchingDate)
        Me.GeneralTab.Controls.Add(Me.SearchingDateLabel)
        Me.GeneralTab.Controls.Add(Me.MinimalInputDate)
        Me.GeneralTab.Controls.Add(Me.InputDateLabel)
        Me.GeneralTab.Controls.Add(Me.CompanyLabel)
        Me.GeneralTab.Controls.Add(Me.DiscountFormat)
        Me.GeneralTab.Controls.Add(Me.UseDiscountPercent)
        Me.GeneralTab.Controls.Add(Me.SalePriceTaxIncluded)
        Me.GeneralTab.Controls.Add(Me.AutosaveSalePrice)
        Me.GeneralTab.Controls.Add(Me.TaxIdLabel)
        Me.GeneralTab.Controls.Add(Me.TaxId)
        Me.GeneralTab.Controls.Add(Me.companyAddress)
        Me.GeneralTab.Controls.Add(Me.Label82)
        Me.GeneralTab.Controls.Add(Me.VatFormat)
        Me.GeneralTab.Controls.Add(Me.CompanyNameBox)
        Me.GeneralTab.Controls.Add(Me.PriceLabel)
        Me.GeneralTab.Controls.Add(Me.Label73)
        Me.GeneralTab.Controls.Add(Me.VatTextBox)
        Me.GeneralTab.Controls.Add(Me.QuantityFormat)
        Me.GeneralTab.Controls.Add(Me.Label74)
        Me.GeneralTab.Controls.Add(Me.CurrencyName)
        Me.GeneralTab.Controls.Add(Me.SaleDueDay)
        Me.GeneralTab.Controls.Add(Me.SpacingLabel)
        Me.GeneralTab.Controls.Add(Me.CurrencyNameLabel)
        Me.GeneralTab.Controls.Add(Me.HeaderLabel)
        Me.GeneralTab.Controls.Add(Me.CurrencyCode)
        Me.GeneralTab.Controls.Add(Me.QuantityLabel)
        Me.GeneralTab.Controls.Add(Me.SaleNoteLabel)
        Me.GeneralTab.Controls.Add(Me.NoteLabel)
        Me.GeneralTab.Controls.Add(Me.PageSize)
        Me.GeneralTab.Controls.Add(Me.SaleNote)
        Me.GeneralTab.Controls.Add(Me.CurrencyFormat)
        Me.GeneralTab.Controls.Add(Me.BusinessDescription)
        Me.GeneralTab.Controls.Add(Me.DateFormat)
        Me.GeneralTab.Controls.Add(Me.BusinessTypeLabel)
        Me.GeneralTab.Controls.Add(Me.SaleTypeLabel)
        Me.GeneralTab.Controls.Add(Me.FormatLabel)
        Me.GeneralTab.Controls.Add(Me.DescriptionLabel)
        Me.GeneralTab.Controls.Add(Me.CustomerNameLabel)
        Me.GeneralTab.Font = New System.Drawing.Font(StringTable.GetString39(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralTab.Location = New System.Drawing.Point(4, 22)
        Me.GeneralTab.Name = StringTable.GetString1160()
        Me.GeneralTab.Padding = New System.Windows.Forms.Padding(3)
        Me.GeneralTab.Size = New System.Drawing.Size(863, 354)
        Me.GeneralTab.TabIndex = 0
        Me.GeneralTab.Text = StringTable.GetString1221()
        '
        'CompanyLabel
        '
        Me.CompanyLabel.AutoSize = True
        Me.CompanyLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyLabel.Location = New System.Drawing.Point(569, 235)
        Me.CompanyLabel.Name = StringTable.GetString66()
        Me.CompanyLabel.Size = New System.Drawing.Size(85, 13)
        Me.CompanyLabel.TabIndex = 196
        Me.CompanyLabel.Text = StringTable.GetString1222()
        '
        'DiscountFormat
        '
        Me.DiscountFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DiscountFormat.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountFormat.FormattingEnabled = True
        Me.DiscountFormat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DiscountFormat.Items.AddRange(New Object() {StringTable.GetString1223(), StringTable.GetString1224(), StringTable.GetString1225()})
        Me.DiscountFormat.Location = New System.Drawing.Point(664, 232)
        Me.DiscountFormat.Name = StringTable.GetString1226()
        Me.DiscountFormat.Size = New System.Drawing.Size(106, 21)
        Me.DiscountFormat.TabIndex = 14
        '
        'UseDiscountPercent
        '
        Me.UseDiscountPercent.AutoSize = True
        Me.UseDiscountPercent.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.UseDiscountPercent.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseDiscountPercent.Location = New System.Drawing.Point(572, 259)
        Me.UseDiscountPercent.Name = StringTable.GetString1227()
        Me.UseDiscountPercent.Size = New System.Drawing.Size(162, 17)
        Me.UseDiscountPercent.TabIndex = 15
        Me.UseDiscountPercent.Text = StringTable.GetString1228()
        Me.UseDiscountPercent.UseVisualStyleBackColor = True
        '
        'SalePriceTaxIncluded
        '
        Me.SalePriceTaxIncluded.AutoSize = True
        Me.SalePriceTaxIncluded.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SalePriceTaxIncluded.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SalePriceTaxIncluded.Location = New System.Drawing.Point(572, 305)
        Me.SalePriceTaxIncluded.Name = StringTable.GetString1229()
        Me.SalePriceTaxIncluded.Size = New System.Drawing.Size(151, 17)
        Me.SalePriceTaxIncluded.TabIndex = 17
        Me.SalePriceTaxIncluded.Text = StringTable.GetString1230()
        Me.SalePriceTaxIncluded.UseVisualStyleBackColor = True
        '
        'AutosaveSalePrice
        '
        Me.AutosaveSalePrice.AutoSize = True
        Me.AutosaveSalePrice.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AutosaveSalePrice.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutosaveSalePrice.Location = New System.Drawing.Point(572, 282)
        Me.AutosaveSalePrice.Name = StringTable.GetString1231()
        Me.AutosaveSalePrice.Size = New System.Drawing.Size(228, 17)
        Me.AutosaveSalePrice.TabIndex = 16
        Me.AutosaveSalePrice.Text = StringTable.GetString1232()
        Me.AutosaveSalePrice.UseVisualStyleBackColor = True
        '
        'TaxIdLabel
        '
        Me.TaxIdLabel.AutoSize = True
        Me.TaxIdLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxIdLabel.Location = New System.Drawing.Point(8, 46)
        Me.TaxIdLabel.Name = StringTable.GetString1233()
        Me.TaxIdLabel.Size = New System.Drawing.Size(36, 13)
        Me.TaxIdLabel.TabIndex = 190
        Me.TaxIdLabel.Text = StringTable.CachedString1060()
        '
        'TaxId
        '
        Me.TaxId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxId.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxId.Location = New System.Drawing.Point(141, 44)
        Me.TaxId.MaxLength = 50
        Me.TaxId.Name = StringTable.GetString1234()
        Me.TaxId.Size = New System.Drawing.Size(199, 21)
        Me.TaxId.TabIndex = 1
        '
        'companyAddress
        '
        Me.companyAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.companyAddress.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.companyAddress.Location = New System.Drawing.Point(141, 71)
        Me.companyAddress.MaxLength = 250
        Me.companyAddress.Multiline = True
        Me.companyAddress.Name = StringTable.GetString1235()
        Me.companyAddress.Size = New System.Drawing.Size(331, 45)
        Me.companyAddress.TabIndex = 2
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(8, 73)
        Me.Label82.Name = StringTable.GetString1236()
        Me.Label82.Size = New System.Drawing.Size(100, 13)
        Me.Label82.TabIndex = 161
        Me.Label82.Text = StringTable.GetString1237()
        '
        'VatFormat
        '
        Me.VatFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VatFormat.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatFormat.FormattingEnabled = True
        Me.VatFormat.Items.AddRange(New Object() {StringTable.GetString1223(), StringTable.GetString1224(), StringTable.GetString1225()})
        Me.VatFormat.Location = New System.Drawing.Point(665, 205)
        Me.VatFormat.Name = StringTable.GetString1238()
        Me.VatFormat.Size = New System.Drawing.Size(105, 21)
        Me.VatFormat.TabIndex = 13
        '
        'CompanyNameBox
        '
        Me.CompanyNameBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CompanyNameBox.Enabled = False
        Me.CompanyNameBox.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyNameBox.Location = New System.Drawing.Point(141, 17)
        Me.CompanyNameBox.MaxLength = 50
        Me.CompanyNameBox.Name = StringTable.GetString1239()
        Me.CompanyNameBox.Size = New System.Drawing.Size(264, 21)
        Me.CompanyNameBox.TabIndex = 0
        '
        'PriceLabel
        '
        Me.PriceLabel.AutoSize = True
        Me.PriceLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceLabel.Location = New System.Drawing.Point(8, 19)
        Me.PriceLabel.Name = StringTable.GetString1240()
        Me.PriceLabel.Size = New System.Drawing.Size(109, 13)
        Me.PriceLabel.TabIndex = 156
        Me.PriceLabel.Text = StringTable.GetString1241()
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(193, 229)
        Me.Label73.Name = StringTable.GetString1242()
        Me.Label73.Size = New System.Drawing.Size(26, 13)
        Me.Label73.TabIndex = 88
        Me.Label73.Text = StringTable.CachedString1058()
        '
        'VatTextBox
        '
        Me.VatTextBox.SetBorderStyle(System.Windows.Forms.BorderStyle.FixedSingle)
        Me.VatTextBox.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.VatTextBox.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatTextBox.Location = New System.Drawing.Point(664, 97)
        Me.VatTextBox.MaxLength = CType(0, Byte)
        Me.VatTextBox.Name = StringTable.GetString1168()
        Me.VatTextBox.Size = New System.Drawing.Size(55, 21)
        Me.VatTextBox.DisplayFormat = Nothing
        Me.VatTextBox.TabIndex = 9
        '
        'QuantityFormat
        '
        Me.QuantityFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QuantityFormat.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityFormat.FormattingEnabled = True
        Me.QuantityFormat.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1245(), StringTable.GetString1246(), StringTable.GetString1247(), StringTable.GetString1248(), StringTable.GetString1249(), StringTable.GetString1250()})
        Me.QuantityFormat.Location = New System.Drawing.Point(664, 124)
        Me.QuantityFormat.Name = StringTable.GetString1251()
        Me.QuantityFormat.Size = New System.Drawing.Size(182, 21)
        Me.QuantityFormat.TabIndex = 10
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(8, 229)
        Me.Label74.Name = StringTable.GetString1252()
        Me.Label74.Size = New System.Drawing.Size(117, 13)
        Me.Label74.TabIndex = 87
        Me.Label74.Text = StringTable.GetString1253()
        '
        'CurrencyName
        '
        Me.CurrencyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrencyName.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrencyName.Location = New System.Drawing.Point(664, 70)
        Me.CurrencyName.MaxLength = 20
        Me.CurrencyName.Name = StringTable.GetString1254()
        Me.CurrencyName.Size = New System.Drawing.Size(79, 21)
        Me.CurrencyName.TabIndex = 8
        Me.CurrencyName.Text = StringTable.GetString1255()
        '
        'SaleDueDay
        '
        Me.SaleDueDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaleDueDay.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaleDueDay.Location = New System.Drawing.Point(141, 226)
        Me.SaleDueDay.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.SaleDueDay.Name = StringTable.GetString1256()
        Me.SaleDueDay.Size = New System.Drawing.Size(46, 21)
        Me.SaleDueDay.TabIndex = 5
        Me.SaleDueDay.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'SpacingLabel
        '
        Me.SpacingLabel.AutoSize = True
        Me.SpacingLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpacingLabel.Location = New System.Drawing.Point(569, 208)
        Me.SpacingLabel.Name = StringTable.GetString1170()
        Me.SpacingLabel.Size = New System.Drawing.Size(63, 13)
        Me.SpacingLabel.TabIndex = 155
        Me.SpacingLabel.Text = StringTable.GetString1257()
        '
        'CurrencyNameLabel
        '
        Me.CurrencyNameLabel.AutoSize = True
        Me.CurrencyNameLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrencyNameLabel.Location = New System.Drawing.Point(569, 72)
        Me.CurrencyNameLabel.Name = StringTable.GetString1179()
        Me.CurrencyNameLabel.Size = New System.Drawing.Size(89, 13)
        Me.CurrencyNameLabel.TabIndex = 48
        Me.CurrencyNameLabel.Text = StringTable.GetString1258()
        '
        'HeaderLabel
        '
        Me.HeaderLabel.AutoSize = True
        Me.HeaderLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderLabel.Location = New System.Drawing.Point(569, 127)
        Me.HeaderLabel.Name = StringTable.GetString68()
        Me.HeaderLabel.Size = New System.Drawing.Size(89, 13)
        Me.HeaderLabel.TabIndex = 129
        Me.HeaderLabel.Text = StringTable.GetString1259()
        '
        'CurrencyCode
        '
        Me.CurrencyCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurrencyCode.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrencyCode.Location = New System.Drawing.Point(664, 44)
        Me.CurrencyCode.MaxLength = 3
        Me.CurrencyCode.Name = StringTable.GetString1260()
        Me.CurrencyCode.Size = New System.Drawing.Size(31, 21)
        Me.CurrencyCode.TabIndex = 7
        Me.CurrencyCode.Text = StringTable.GetString1261()
        '
        'QuantityLabel
        '
        Me.QuantityLabel.AutoSize = True
        Me.QuantityLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityLabel.Location = New System.Drawing.Point(569, 155)
        Me.QuantityLabel.Name = StringTable.GetString1146()
        Me.QuantityLabel.Size = New System.Drawing.Size(69, 13)
        Me.QuantityLabel.TabIndex = 130
        Me.QuantityLabel.Text = StringTable.GetString1262()
        '
        'SaleNoteLabel
        '
        Me.SaleNoteLabel.AutoSize = True
        Me.SaleNoteLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaleNoteLabel.Location = New System.Drawing.Point(727, 20)
        Me.SaleNoteLabel.Name = StringTable.CachedString1057()
        Me.SaleNoteLabel.Size = New System.Drawing.Size(30, 13)
        Me.SaleNoteLabel.TabIndex = 46
        Me.SaleNoteLabel.Text = StringTable.GetString1263()
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.Location = New System.Drawing.Point(569, 20)
        Me.NoteLabel.Name = StringTable.CachedString1059()
        Me.NoteLabel.Size = New System.Drawing.Size(80, 13)
        Me.NoteLabel.TabIndex = 45
        Me.NoteLabel.Text = StringTable.GetString1264()
        '
        'PageSize
        '
        Me.PageSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PageSize.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageSize.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PageSize.Location = New System.Drawing.Point(664, 18)
        Me.PageSize.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.PageSize.Name = StringTable.GetString1265()
        Me.PageSize.Size = New System.Drawing.Size(57, 21)
        Me.PageSize.TabIndex = 6
        Me.PageSize.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'SaleNote
        '
        Me.SaleNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaleNote.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaleNote.Location = New System.Drawing.Point(141, 174)
        Me.SaleNote.MaxLength = 350
        Me.SaleNote.Multiline = True
        Me.SaleNote.Name = StringTable.GetString1142()
        Me.SaleNote.Size = New System.Drawing.Size(331, 46)
        Me.SaleNote.TabIndex = 4
        '
        'CurrencyFormat
        '
        Me.CurrencyFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurrencyFormat.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrencyFormat.FormattingEnabled = True
        Me.CurrencyFormat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CurrencyFormat.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1247()})
        Me.CurrencyFormat.Location = New System.Drawing.Point(664, 151)
        Me.CurrencyFormat.Name = StringTable.GetString1266()
        Me.CurrencyFormat.Size = New System.Drawing.Size(182, 21)
        Me.CurrencyFormat.TabIndex = 11
        '
        'BusinessDescription
        '
        Me.BusinessDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BusinessDescription.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusinessDescription.Location = New System.Drawing.Point(141, 123)
        Me.BusinessDescription.MaxLength = 250
        Me.BusinessDescription.Multiline = True
        Me.BusinessDescription.Name = StringTable.GetString1267()
        Me.BusinessDescription.Size = New System.Drawing.Size(331, 45)
        Me.BusinessDescription.TabIndex = 3
        '
        'DateFormat
        '
        Me.DateFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DateFormat.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateFormat.FormattingEnabled = True
        Me.DateFormat.Items.AddRange(New Object() {StringTable.GetString1268(), StringTable.GetString224(), StringTable.GetString1269(), StringTable.GetString1270()})
        Me.DateFormat.Location = New System.Drawing.Point(664, 178)
        Me.DateFormat.Name = StringTable.GetString1271()
        Me.DateFormat.Size = New System.Drawing.Size(106, 21)
        Me.DateFormat.TabIndex = 12
        '
        'BusinessTypeLabel
        '
        Me.BusinessTypeLabel.AutoSize = True
        Me.BusinessTypeLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusinessTypeLabel.Location = New System.Drawing.Point(8, 125)
        Me.BusinessTypeLabel.Name = StringTable.GetString228()
        Me.BusinessTypeLabel.Size = New System.Drawing.Size(123, 13)
        Me.BusinessTypeLabel.TabIndex = 35
        Me.BusinessTypeLabel.Text = StringTable.GetString1272()
        '
        'SaleTypeLabel
        '
        Me.SaleTypeLabel.AutoSize = True
        Me.SaleTypeLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaleTypeLabel.Location = New System.Drawing.Point(569, 100)
        Me.SaleTypeLabel.Name = StringTable.CachedString1063()
        Me.SaleTypeLabel.Size = New System.Drawing.Size(64, 13)
        Me.SaleTypeLabel.TabIndex = 34
        Me.SaleTypeLabel.Text = StringTable.GetString1273()
        '
        'FormatLabel
        '
        Me.FormatLabel.AutoSize = True
        Me.FormatLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormatLabel.Location = New System.Drawing.Point(569, 181)
        Me.FormatLabel.Name = StringTable.GetString1149()
        Me.FormatLabel.Size = New System.Drawing.Size(82, 13)
        Me.FormatLabel.TabIndex = 153
        Me.FormatLabel.Tag = StringTable.GetString102()
        Me.FormatLabel.Text = StringTable.GetString1274()
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(569, 46)
        Me.DescriptionLabel.Name = StringTable.GetString434()
        Me.DescriptionLabel.Size = New System.Drawing.Size(86, 13)
        Me.DescriptionLabel.TabIndex = 32
        Me.DescriptionLabel.Text = StringTable.GetString1275()
        '
        'CustomerNameLabel
        '
        Me.CustomerNameLabel.AutoSize = True
        Me.CustomerNameLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerNameLabel.Location = New System.Drawing.Point(8, 176)
        Me.CustomerNameLabel.Name = StringTable.CachedString1051()
        Me.CustomerNameLabel.Size = New System.Drawing.Size(80, 13)
        Me.CustomerNameLabel.TabIndex = 25
        Me.CustomerNameLabel.Text = StringTable.GetString1276()
        '
        'PrimaryComboBox
        '
        Me.PrimaryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrimaryComboBox.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryComboBox.FormattingEnabled = True
        Me.PrimaryComboBox.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.PrimaryComboBox.Location = New System.Drawing.Point(125, 312)
        Me.PrimaryComboBox.Name = StringTable.GetString1279()
        Me.PrimaryComboBox.Size = New System.Drawing.Size(219, 22)
        Me.PrimaryComboBox.TabIndex = 57
        '
        'PrimaryLabel
        '
        Me.PrimaryLabel.AutoSize = True
        Me.PrimaryLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryLabel.Location = New System.Drawing.Point(11, 315)
        Me.PrimaryLabel.Name = StringTable.GetString1145()
        Me.PrimaryLabel.Size = New System.Drawing.Size(61, 14)
        Me.PrimaryLabel.TabIndex = 58
        Me.PrimaryLabel.Text = StringTable.GetString1280()
        '
        'SecondaryComboBox
        '
        Me.SecondaryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SecondaryComboBox.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondaryComboBox.FormattingEnabled = True
        Me.SecondaryComboBox.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.SecondaryComboBox.Location = New System.Drawing.Point(125, 284)
        Me.SecondaryComboBox.Name = StringTable.GetString1281()
        Me.SecondaryComboBox.Size = New System.Drawing.Size(219, 22)
        Me.SecondaryComboBox.TabIndex = 55
        '
        'SecondaryLabel
        '
        Me.SecondaryLabel.AutoSize = True
        Me.SecondaryLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondaryLabel.Location = New System.Drawing.Point(11, 287)
        Me.SecondaryLabel.Name = StringTable.GetString1282()
        Me.SecondaryLabel.Size = New System.Drawing.Size(85, 14)
        Me.SecondaryLabel.TabIndex = 56
        Me.SecondaryLabel.Text = StringTable.GetString1222()
        '
        'TertiaryComboBox
        '
        Me.TertiaryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TertiaryComboBox.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TertiaryComboBox.FormattingEnabled = True
        Me.TertiaryComboBox.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.TertiaryComboBox.Location = New System.Drawing.Point(125, 256)
        Me.TertiaryComboBox.Name = StringTable.GetString1283()
        Me.TertiaryComboBox.Size = New System.Drawing.Size(219, 22)
        Me.TertiaryComboBox.TabIndex = 53
        '
        'TertiaryLabel
        '
        Me.TertiaryLabel.AutoSize = True
        Me.TertiaryLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TertiaryLabel.Location = New System.Drawing.Point(11, 259)
        Me.TertiaryLabel.Name = StringTable.GetString1284()
        Me.TertiaryLabel.Size = New System.Drawing.Size(81, 14)
        Me.TertiaryLabel.TabIndex = 54
        Me.TertiaryLabel.Text = StringTable.GetString1274()
        '
        'QuaternaryComboBox
        '
        Me.QuaternaryComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QuaternaryComboBox.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuaternaryComboBox.FormattingEnabled = True
        Me.QuaternaryComboBox.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.QuaternaryComboBox.Location = New System.Drawing.Point(125, 228)
        Me.QuaternaryComboBox.Name = StringTable.GetString1285()
        Me.QuaternaryComboBox.Size = New System.Drawing.Size(219, 22)
        Me.QuaternaryComboBox.TabIndex = 51
        '
        'QuaternaryLabel
        '
        Me.QuaternaryLabel.AutoSize = True
        Me.QuaternaryLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuaternaryLabel.Location = New System.Drawing.Point(11, 231)
        Me.QuaternaryLabel.Name = StringTable.GetString1286()
        Me.QuaternaryLabel.Size = New System.Drawing.Size(94, 14)
        Me.QuaternaryLabel.TabIndex = 52
        Me.QuaternaryLabel.Text = StringTable.GetString1287()
        '
        'AddressLine1Box
        '
        Me.AddressLine1Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLine1Box.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLine1Box.Location = New System.Drawing.Point(125, 148)
        Me.AddressLine1Box.MaxLength = 30
        Me.AddressLine1Box.Multiline = True
        Me.AddressLine1Box.Name = StringTable.GetString1288()
        Me.AddressLine1Box.Size = New System.Drawing.Size(361, 46)
        Me.AddressLine1Box.TabIndex = 50
        Me.AddressLine1Box.Text = StringTable.GetString1289()
        '
        'AddressLine2Box
        '
        Me.AddressLine2Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLine2Box.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLine2Box.Location = New System.Drawing.Point(642, 89)
        Me.AddressLine2Box.MaxLength = 100
        Me.AddressLine2Box.Name = StringTable.GetString1290()
        Me.AddressLine2Box.Size = New System.Drawing.Size(46, 20)
        Me.AddressLine2Box.TabIndex = 49
        '
        'AddressLine1Label
        '
        Me.AddressLine1Label.AutoSize = True
        Me.AddressLine1Label.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLine1Label.Location = New System.Drawing.Point(528, 91)
        Me.AddressLine1Label.Name = StringTable.GetString1166()
        Me.AddressLine1Label.Size = New System.Drawing.Size(88, 14)
        Me.AddressLine1Label.TabIndex = 48
        Me.AddressLine1Label.Text = StringTable.GetString1258()
        '
        'AddressLine3Box
        '
        Me.AddressLine3Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressLine3Box.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLine3Box.Location = New System.Drawing.Point(642, 63)
        Me.AddressLine3Box.MaxLength = 100
        Me.AddressLine3Box.Name = StringTable.GetString1291()
        Me.AddressLine3Box.Size = New System.Drawing.Size(46, 20)
        Me.AddressLine3Box.TabIndex = 47
        '
        'AddressLine2Label
        '
        Me.AddressLine2Label.AutoSize = True
        Me.AddressLine2Label.Location = New System.Drawing.Point(694, 39)
        Me.AddressLine2Label.Name = StringTable.GetString1292()
        Me.AddressLine2Label.Size = New System.Drawing.Size(30, 13)
        Me.AddressLine2Label.TabIndex = 46
        Me.AddressLine2Label.Text = StringTable.GetString1263()
        '
        'AddressLine3Label
        '
        Me.AddressLine3Label.AutoSize = True
        Me.AddressLine3Label.Location = New System.Drawing.Point(528, 39)
        Me.AddressLine3Label.Name = StringTable.GetString1293()
        Me.AddressLine3Label.Size = New System.Drawing.Size(78, 13)
        Me.AddressLine3Label.TabIndex = 45
        Me.AddressLine3Label.Text = StringTable.GetString1264()
        '
        'QuantityUpDown
        '
        Me.QuantityUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QuantityUpDown.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityUpDown.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.QuantityUpDown.Location = New System.Drawing.Point(642, 37)
        Me.QuantityUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.QuantityUpDown.Name = StringTable.GetString1294()
        Me.QuantityUpDown.Size = New System.Drawing.Size(46, 20)
        Me.QuantityUpDown.TabIndex = 44
        '
        'PhoneBox
        '
        Me.PhoneBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneBox.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneBox.Location = New System.Drawing.Point(125, 96)
        Me.PhoneBox.MaxLength = 30
        Me.PhoneBox.Multiline = True
        Me.PhoneBox.Name = StringTable.GetString1295()
        Me.PhoneBox.Size = New System.Drawing.Size(361, 46)
        Me.PhoneBox.TabIndex = 42
        Me.PhoneBox.Text = StringTable.GetString1289()
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.Location = New System.Drawing.Point(10, 150)
        Me.PhoneLabel.Name = StringTable.GetString1296()
        Me.PhoneLabel.Size = New System.Drawing.Size(103, 14)
        Me.PhoneLabel.TabIndex = 41
        Me.PhoneLabel.Text = StringTable.GetString1297()
        '
        'EmailBox
        '
        Me.EmailBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailBox.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailBox.Location = New System.Drawing.Point(125, 58)
        Me.EmailBox.MaxLength = 30
        Me.EmailBox.Multiline = True
        Me.EmailBox.Name = StringTable.GetString1298()
        Me.EmailBox.Size = New System.Drawing.Size(361, 32)
        Me.EmailBox.TabIndex = 40
        Me.EmailBox.Text = StringTable.GetString1299()
        '
        'WebsiteBox
        '
        Me.WebsiteBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebsiteBox.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebsiteBox.Location = New System.Drawing.Point(125, 32)
        Me.WebsiteBox.MaxLength = 100
        Me.WebsiteBox.Name = StringTable.GetString1300()
        Me.WebsiteBox.Size = New System.Drawing.Size(106, 20)
        Me.WebsiteBox.TabIndex = 26
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(229, 31)
        Me.SaveButton.Name = StringTable.GetString1301()
        Me.SaveButton.Size = New System.Drawing.Size(26, 22)
        Me.SaveButton.TabIndex = 39
        Me.SaveButton.Text = StringTable.GetString1302()
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'FaxBox
        '
        Me.FaxBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FaxBox.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxBox.Location = New System.Drawing.Point(125, 6)
        Me.FaxBox.MaxLength = 100
        Me.FaxBox.Name = StringTable.GetString1303()
        Me.FaxBox.Size = New System.Drawing.Size(248, 20)
        Me.FaxBox.TabIndex = 24
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(371, 5)
        Me.CancelButton.Name = StringTable.GetString1304()
        Me.CancelButton.Size = New System.Drawing.Size(26, 22)
        Me.CancelButton.TabIndex = 38
        Me.CancelButton.Text = StringTable.GetString1302()
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Location = New System.Drawing.Point(10, 8)
        Me.FaxLabel.Name = StringTable.GetString1305()
        Me.FaxLabel.Size = New System.Drawing.Size(93, 13)
        Me.FaxLabel.TabIndex = 37
        Me.FaxLabel.Text = StringTable.GetString1306()
        '
        'WebsiteLabel
        '
        Me.WebsiteLabel.AutoSize = True
        Me.WebsiteLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebsiteLabel.Location = New System.Drawing.Point(11, 36)
        Me.WebsiteLabel.Name = StringTable.GetString1307()
        Me.WebsiteLabel.Size = New System.Drawing.Size(63, 14)
        Me.WebsiteLabel.TabIndex = 36
        Me.WebsiteLabel.Text = StringTable.GetString1308()
        '
        'RegionComboBox
        '
        Me.RegionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RegionComboBox.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegionComboBox.FormattingEnabled = True
        Me.RegionComboBox.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.RegionComboBox.Location = New System.Drawing.Point(125, 200)
        Me.RegionComboBox.Name = StringTable.GetString1309()
        Me.RegionComboBox.Size = New System.Drawing.Size(219, 22)
        Me.RegionComboBox.TabIndex = 27
        '
        'RegionLabel
        '
        Me.RegionLabel.AutoSize = True
        Me.RegionLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegionLabel.Location = New System.Drawing.Point(10, 60)
        Me.RegionLabel.Name = StringTable.GetString1310()
        Me.RegionLabel.Size = New System.Drawing.Size(97, 14)
        Me.RegionLabel.TabIndex = 35
        Me.RegionLabel.Text = StringTable.GetString1311()
        '
        'CountryLabel
        '
        Me.CountryLabel.AutoSize = True
        Me.CountryLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryLabel.Location = New System.Drawing.Point(12, 343)
        Me.CountryLabel.Name = StringTable.GetString1312()
        Me.CountryLabel.Size = New System.Drawing.Size(62, 14)
        Me.CountryLabel.TabIndex = 34
        Me.CountryLabel.Text = StringTable.GetString1313()
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailLabel.Location = New System.Drawing.Point(534, 11)
        Me.EmailLabel.Name = StringTable.GetString1314()
        Me.EmailLabel.Size = New System.Drawing.Size(72, 14)
        Me.EmailLabel.TabIndex = 33
        Me.EmailLabel.Text = StringTable.GetString1108()
        '
        'ZipLabel
        '
        Me.ZipLabel.AutoSize = True
        Me.ZipLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipLabel.Location = New System.Drawing.Point(528, 65)
        Me.ZipLabel.Name = StringTable.GetString1315()
        Me.ZipLabel.Size = New System.Drawing.Size(86, 14)
        Me.ZipLabel.TabIndex = 32
        Me.ZipLabel.Text = StringTable.GetString1275()
        '
        'CityLabel
        '
        Me.CityLabel.AutoSize = True
        Me.CityLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityLabel.Location = New System.Drawing.Point(11, 203)
        Me.CityLabel.Name = StringTable.GetString1316()
        Me.CityLabel.Size = New System.Drawing.Size(92, 14)
        Me.CityLabel.TabIndex = 30
        Me.CityLabel.Text = StringTable.GetString1317()
        '
        'StateLabel
        '
        Me.StateLabel.AutoSize = True
        Me.StateLabel.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateLabel.Location = New System.Drawing.Point(11, 98)
        Me.StateLabel.Name = StringTable.GetString1318()
        Me.StateLabel.Size = New System.Drawing.Size(77, 14)
        Me.StateLabel.TabIndex = 25
        Me.StateLabel.Text = StringTable.GetString1276()
        '
        'TaxLabel
        '
        Me.TaxLabel.AutoSize = True
        Me.TaxLabel.Location = New System.Drawing.Point(706, 194)
        Me.TaxLabel.Name = StringTable.GetString1319()
        Me.TaxLabel.Size = New System.Drawing.Size(28, 13)
        Me.TaxLabel.TabIndex = 79
        Me.TaxLabel.Text = StringTable.GetString1320()
        '
        'DiscountLabel
        '
        Me.DiscountLabel.AutoSize = True
        Me.DiscountLabel.Location = New System.Drawing.Point(506, 194)
        Me.DiscountLabel.Name = StringTable.GetString1321()
        Me.DiscountLabel.Size = New System.Drawing.Size(116, 13)
        Me.DiscountLabel.TabIndex = 78
        Me.DiscountLabel.Text = StringTable.GetString1322()
        '
        'DiscountUpDown
        '
        Me.DiscountUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscountUpDown.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscountUpDown.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.DiscountUpDown.Location = New System.Drawing.Point(654, 192)
        Me.DiscountUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.DiscountUpDown.Name = StringTable.GetString1323()
        Me.DiscountUpDown.Size = New System.Drawing.Size(46, 20)
        Me.DiscountUpDown.TabIndex = 77
        '
        'MarginLabel
        '
        Me.MarginLabel.AutoSize = True
        Me.MarginLabel.Location = New System.Drawing.Point(706, 168)
        Me.MarginLabel.Name = StringTable.GetString1324()
        Me.MarginLabel.Size = New System.Drawing.Size(28, 13)
        Me.MarginLabel.TabIndex = 76
        Me.MarginLabel.Text = StringTable.GetString1320()
        '
        'RateLabel
        '
        Me.RateLabel.AutoSize = True
        Me.RateLabel.Location = New System.Drawing.Point(506, 168)
        Me.RateLabel.Name = StringTable.GetString1325()
        Me.RateLabel.Size = New System.Drawing.Size(123, 13)
        Me.RateLabel.TabIndex = 75
        Me.RateLabel.Text = StringTable.GetString1326()
        '
        'RateUpDown
        '
        Me.RateUpDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RateUpDown.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateUpDown.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RateUpDown.Location = New System.Drawing.Point(654, 166)
        Me.RateUpDown.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.RateUpDown.Name = StringTable.GetString1327()
        Me.RateUpDown.Size = New System.Drawing.Size(46, 20)
        Me.RateUpDown.TabIndex = 74
        '
        'TotalLabel
        '
        Me.TotalLabel.AutoSize = True
        Me.TotalLabel.Location = New System.Drawing.Point(687, 116)
        Me.TotalLabel.Name = StringTable.GetString1328()
        Me.TotalLabel.Size = New System.Drawing.Size(28, 13)
        Me.TotalLabel.TabIndex = 73
        Me.TotalLabel.Text = StringTable.GetString1320()
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(620, 140)
        Me.TextBox12.MaxLength = 1
        Me.TextBox12.Name = StringTable.GetString1329()
        Me.TextBox12.Size = New System.Drawing.Size(13, 20)
        Me.TextBox12.TabIndex = 72
        Me.TextBox12.Text = StringTable.GetString553()
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(506, 142)
        Me.Label47.Name = StringTable.GetString1330()
        Me.Label47.Size = New System.Drawing.Size(89, 14)
        Me.Label47.TabIndex = 71
        Me.Label47.Text = StringTable.GetString1331()
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(506, 116)
        Me.Label48.Name = StringTable.GetString1332()
        Me.Label48.Size = New System.Drawing.Size(108, 13)
        Me.Label48.TabIndex = 70
        Me.Label48.Text = StringTable.GetString1333()
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown7.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7.Location = New System.Drawing.Point(635, 114)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown7.Name = StringTable.GetString1334()
        Me.NumericUpDown7.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown7.TabIndex = 69
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.ComboBox15.Location = New System.Drawing.Point(635, 86)
        Me.ComboBox15.Name = StringTable.GetString1335()
        Me.ComboBox15.Size = New System.Drawing.Size(127, 22)
        Me.ComboBox15.TabIndex = 67
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(506, 89)
        Me.Label49.Name = StringTable.GetString1336()
        Me.Label49.Size = New System.Drawing.Size(96, 14)
        Me.Label49.TabIndex = 68
        Me.Label49.Text = StringTable.GetString1337()
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.ComboBox16.Location = New System.Drawing.Point(125, 450)
        Me.ComboBox16.Name = StringTable.GetString1338()
        Me.ComboBox16.Size = New System.Drawing.Size(219, 22)
        Me.ComboBox16.TabIndex = 65
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(11, 453)
        Me.Label50.Name = StringTable.GetString1339()
        Me.Label50.Size = New System.Drawing.Size(58, 14)
        Me.Label50.TabIndex = 66
        Me.Label50.Text = StringTable.GetString1340()
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.ComboBox17.Location = New System.Drawing.Point(125, 422)
        Me.ComboBox17.Name = StringTable.GetString1341()
        Me.ComboBox17.Size = New System.Drawing.Size(219, 22)
        Me.ComboBox17.TabIndex = 63
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(11, 425)
        Me.Label51.Name = StringTable.GetString1342()
        Me.Label51.Size = New System.Drawing.Size(37, 14)
        Me.Label51.TabIndex = 64
        Me.Label51.Text = StringTable.CachedString801()
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.ComboBox18.Location = New System.Drawing.Point(125, 394)
        Me.ComboBox18.Name = StringTable.GetString1343()
        Me.ComboBox18.Size = New System.Drawing.Size(219, 22)
        Me.ComboBox18.TabIndex = 61
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(11, 397)
        Me.Label52.Name = StringTable.GetString1344()
        Me.Label52.Size = New System.Drawing.Size(87, 14)
        Me.Label52.TabIndex = 62
        Me.Label52.Text = StringTable.GetString1345()
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.ComboBox19.Location = New System.Drawing.Point(125, 366)
        Me.ComboBox19.Name = StringTable.GetString1346()
        Me.ComboBox19.Size = New System.Drawing.Size(219, 22)
        Me.ComboBox19.TabIndex = 59
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(11, 369)
        Me.Label53.Name = StringTable.GetString1347()
        Me.Label53.Size = New System.Drawing.Size(63, 14)
        Me.Label53.TabIndex = 60
        Me.Label53.Text = StringTable.GetString1348()
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.ComboBox20.Location = New System.Drawing.Point(125, 312)
        Me.ComboBox20.Name = StringTable.GetString1349()
        Me.ComboBox20.Size = New System.Drawing.Size(219, 22)
        Me.ComboBox20.TabIndex = 57
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(11, 315)
        Me.Label54.Name = StringTable.GetString1350()
        Me.Label54.Size = New System.Drawing.Size(61, 14)
        Me.Label54.TabIndex = 58
        Me.Label54.Text = StringTable.GetString1280()
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.ComboBox21.Location = New System.Drawing.Point(125, 284)
        Me.ComboBox21.Name = StringTable.GetString1351()
        Me.ComboBox21.Size = New System.Drawing.Size(219, 22)
        Me.ComboBox21.TabIndex = 55
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(11, 287)
        Me.Label55.Name = StringTable.GetString1352()
        Me.Label55.Size = New System.Drawing.Size(85, 14)
        Me.Label55.TabIndex = 56
        Me.Label55.Text = StringTable.GetString1222()
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.ComboBox22.Location = New System.Drawing.Point(125, 256)
        Me.ComboBox22.Name = StringTable.GetString1353()
        Me.ComboBox22.Size = New System.Drawing.Size(219, 22)
        Me.ComboBox22.TabIndex = 53
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(11, 259)
        Me.Label56.Name = StringTable.GetString1354()
        Me.Label56.Size = New System.Drawing.Size(81, 14)
        Me.Label56.TabIndex = 54
        Me.Label56.Text = StringTable.GetString1274()
        '
        'ComboBox23
        '
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.ComboBox23.Location = New System.Drawing.Point(125, 228)
        Me.ComboBox23.Name = StringTable.GetString1355()
        Me.ComboBox23.Size = New System.Drawing.Size(219, 22)
        Me.ComboBox23.TabIndex = 51
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(11, 231)
        Me.Label57.Name = StringTable.GetString1356()
        Me.Label57.Size = New System.Drawing.Size(94, 14)
        Me.Label57.TabIndex = 52
        Me.Label57.Text = StringTable.GetString1287()
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(125, 148)
        Me.TextBox13.MaxLength = 30
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = StringTable.GetString1357()
        Me.TextBox13.Size = New System.Drawing.Size(361, 46)
        Me.TextBox13.TabIndex = 50
        Me.TextBox13.Text = StringTable.GetString1289()
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(620, 60)
        Me.TextBox14.MaxLength = 100
        Me.TextBox14.Name = StringTable.GetString1358()
        Me.TextBox14.Size = New System.Drawing.Size(82, 20)
        Me.TextBox14.TabIndex = 49
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(506, 62)
        Me.Label58.Name = StringTable.GetString1359()
        Me.Label58.Size = New System.Drawing.Size(88, 14)
        Me.Label58.TabIndex = 48
        Me.Label58.Text = StringTable.GetString1258()
        '
        'TextBox15
        '
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(620, 34)
        Me.TextBox15.MaxLength = 100
        Me.TextBox15.Name = StringTable.GetString1360()
        Me.TextBox15.Size = New System.Drawing.Size(46, 20)
        Me.TextBox15.TabIndex = 47
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(672, 10)
        Me.Label59.Name = StringTable.GetString1361()
        Me.Label59.Size = New System.Drawing.Size(30, 13)
        Me.Label59.TabIndex = 46
        Me.Label59.Text = StringTable.GetString1263()
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(506, 10)
        Me.Label60.Name = StringTable.GetString1362()
        Me.Label60.Size = New System.Drawing.Size(78, 13)
        Me.Label60.TabIndex = 45
        Me.Label60.Text = StringTable.GetString1264()
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown8.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown8.Location = New System.Drawing.Point(620, 8)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown8.Name = StringTable.GetString1363()
        Me.NumericUpDown8.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown8.TabIndex = 44
        '
        'TextBox16
        '
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(125, 96)
        Me.TextBox16.MaxLength = 30
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = StringTable.GetString1364()
        Me.TextBox16.Size = New System.Drawing.Size(361, 46)
        Me.TextBox16.TabIndex = 42
        Me.TextBox16.Text = StringTable.GetString1289()
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(10, 150)
        Me.Label61.Name = StringTable.GetString1365()
        Me.Label61.Size = New System.Drawing.Size(103, 14)
        Me.Label61.TabIndex = 41
        Me.Label61.Text = StringTable.GetString1297()
        '
        'TextBox17
        '
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(125, 58)
        Me.TextBox17.MaxLength = 30
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = StringTable.GetString1366()
        Me.TextBox17.Size = New System.Drawing.Size(361, 32)
        Me.TextBox17.TabIndex = 40
        Me.TextBox17.Text = StringTable.GetString1299()
        '
        'TextBox18
        '
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(125, 32)
        Me.TextBox18.MaxLength = 100
        Me.TextBox18.Name = StringTable.GetString1367()
        Me.TextBox18.Size = New System.Drawing.Size(106, 20)
        Me.TextBox18.TabIndex = 26
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(229, 31)
        Me.Button3.Name = StringTable.GetString1368()
        Me.Button3.Size = New System.Drawing.Size(26, 22)
        Me.Button3.TabIndex = 39
        Me.Button3.Text = StringTable.GetString1302()
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox19
        '
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(125, 6)
        Me.TextBox19.MaxLength = 100
        Me.TextBox19.Name = StringTable.GetString1369()
        Me.TextBox19.Size = New System.Drawing.Size(248, 20)
        Me.TextBox19.TabIndex = 24
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(371, 5)
        Me.Button4.Name = StringTable.GetString1370()
        Me.Button4.Size = New System.Drawing.Size(26, 22)
        Me.Button4.TabIndex = 38
        Me.Button4.Text = StringTable.GetString1302()
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(10, 8)
        Me.Label62.Name = StringTable.GetString1371()
        Me.Label62.Size = New System.Drawing.Size(93, 13)
        Me.Label62.TabIndex = 37
        Me.Label62.Text = StringTable.GetString1306()
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(11, 36)
        Me.Label63.Name = StringTable.GetString1372()
        Me.Label63.Size = New System.Drawing.Size(63, 14)
        Me.Label63.TabIndex = 36
        Me.Label63.Text = StringTable.GetString1308()
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {StringTable.GetString1243(), StringTable.GetString1244(), StringTable.GetString1277(), StringTable.GetString1278()})
        Me.ComboBox24.Location = New System.Drawing.Point(125, 200)
        Me.ComboBox24.Name = StringTable.GetString1373()
        Me.ComboBox24.Size = New System.Drawing.Size(219, 22)
        Me.ComboBox24.TabIndex = 27
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(10, 60)
        Me.Label64.Name = StringTable.GetString1374()
        Me.Label64.Size = New System.Drawing.Size(97, 14)
        Me.Label64.TabIndex = 35
        Me.Label64.Text = StringTable.GetString1311()
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(12, 343)
        Me.Label65.Name = StringTable.GetString1375()
        Me.Label65.Size = New System.Drawing.Size(62, 14)
        Me.Label65.TabIndex = 34
        Me.Label65.Text = StringTable.GetString1313()
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(506, 36)
        Me.Label66.Name = StringTable.GetString1376()
        Me.Label66.Size = New System.Drawing.Size(86, 14)
        Me.Label66.TabIndex = 32
        Me.Label66.Text = StringTable.GetString1275()
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(11, 203)
        Me.Label67.Name = StringTable.GetString1377()
        Me.Label67.Size = New System.Drawing.Size(92, 14)
        Me.Label67.TabIndex = 30
        Me.Label67.Text = StringTable.GetString1317()
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font(StringTable.GetString101(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(11, 98)
        Me.Label68.Name = StringTable.GetString1378()
        Me.Label68.Size = New System.Drawing.Size(77, 14)
        Me.Label68.TabIndex = 25
        Me.Label68.Text = StringTable.GetString1276()
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkButton.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.Image = ImageResources.OkImage()
        Me.OkButton.Location = New System.Drawing.Point(703, 396)
        Me.OkButton.Name = StringTable.GetString40()
        Me.OkButton.Size = New System.Drawing.Size(75, 25)
        Me.OkButton.TabIndex = 18
        Me.OkButton.Text = StringTable.GetString99()
        Me.OkButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OkButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OkButton.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CloseButton.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.Image = ImageResources.CancelImage()
        Me.CloseButton.Location = New System.Drawing.Point(784, 396)
        Me.CloseButton.Name = StringTable.GetString70()
        Me.CloseButton.Size = New System.Drawing.Size(75, 25)
        Me.CloseButton.TabIndex = 19
        Me.CloseButton.Text = StringTable.GetString71()
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CloseButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'MinimalInputDate
        '
        Me.MinimalInputDate.CausesValidation = False
        Me.MinimalInputDate.Checked = False
        Me.MinimalInputDate.CustomFormat = StringTable.GetString224()
        Me.MinimalInputDate.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimalInputDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.MinimalInputDate.Location = New System.Drawing.Point(173, 280)
        Me.MinimalInputDate.Name = StringTable.GetString1379()
        Me.MinimalInputDate.Size = New System.Drawing.Size(110, 21)
        Me.MinimalInputDate.TabIndex = 230
        '
        'InputDateLabel
        '
        Me.InputDateLabel.AutoSize = True
        Me.InputDateLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputDateLabel.Location = New System.Drawing.Point(8, 284)
        Me.InputDateLabel.Name = StringTable.GetString202()
        Me.InputDateLabel.Size = New System.Drawing.Size(159, 13)
        Me.InputDateLabel.TabIndex = 229
        Me.InputDateLabel.Text = StringTable.GetString1380()
        '
        'MinimalSearchingDate
        '
        Me.MinimalSearchingDate.CausesValidation = False
        Me.MinimalSearchingDate.Checked = False
        Me.MinimalSearchingDate.CustomFormat = StringTable.GetString224()
        Me.MinimalSearchingDate.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimalSearchingDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.MinimalSearchingDate.Location = New System.Drawing.Point(173, 307)
        Me.MinimalSearchingDate.Name = StringTable.GetString1381()
        Me.MinimalSearchingDate.Size = New System.Drawing.Size(110, 21)
        Me.MinimalSearchingDate.TabIndex = 232
        '
        'SearchingDateLabel
        '
        Me.SearchingDateLabel.AutoSize = True
        Me.SearchingDateLabel.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchingDateLabel.Location = New System.Drawing.Point(8, 312)
        Me.SearchingDateLabel.Name = StringTable.GetString1382()
        Me.SearchingDateLabel.Size = New System.Drawing.Size(132, 13)
        Me.SearchingDateLabel.TabIndex = 231
        Me.SearchingDateLabel.Text = StringTable.GetString1383()
        '
        'BusinessSetupForm
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Moccasin
        Me.ClientSize = New System.Drawing.Size(871, 435)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.MainTabs)
        Me.Font = New System.Drawing.Font(StringTable.GetString63(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.GetString1384()
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = StringTable.GetString1385()
        Me.MainTabs.ResumeLayout(False)
        Me.GeneralTab.ResumeLayout(False)
        Me.GeneralTab.PerformLayout()
        CType(Me.SaleDueDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PageSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuantityUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
