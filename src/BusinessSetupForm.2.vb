Option Compare Text

Imports App.Strings

Partial Public Class BusinessSetupForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents CompanyNameBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceLabel As System.Windows.Forms.Label
    Friend WithEvents CurrencyFormat As System.Windows.Forms.ComboBox
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityFormat As System.Windows.Forms.ComboBox
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents VatFormat As System.Windows.Forms.ComboBox
    Friend WithEvents SpacingLabel As System.Windows.Forms.Label
    Friend WithEvents DateFormat As System.Windows.Forms.ComboBox
    Friend WithEvents FormatLabel As System.Windows.Forms.Label
    Friend WithEvents TaxIdLabel As System.Windows.Forms.Label
    Friend WithEvents TaxId As System.Windows.Forms.TextBox
    Friend WithEvents SalePriceTaxIncluded As System.Windows.Forms.CheckBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CompanyLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountFormat As System.Windows.Forms.ComboBox
    Friend WithEvents UseDiscountPercent As System.Windows.Forms.CheckBox
    Friend WithEvents MinimalInputDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents InputDateLabel As System.Windows.Forms.Label
    Friend WithEvents MinimalSearchingDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents SearchingDateLabel As System.Windows.Forms.Label

#Region " Load status sub "

    Private Sub OnFormLoad(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Initializing title
        Me.Text = System.Windows.Forms.Application.ProductName & StringTable.GetString1386()

        DatabaseModule.SharedSetting = StringTable.GetString1387()
        DatabaseModule.SettingsTable = DatabaseModule.LoadTable(DatabaseModule.SharedSetting)
        CompanyNameBox.Text = DatabaseModule.UserName
        BusinessNameBox.Text = DatabaseModule.CompanyName
        TaxId.Text = AppSettings.ShopName
        BusinessDescription.Text = Trim(AppSettings.CurrencyCode)
        SaleNote.Text = Trim(AppSettings.LanguageCode)

        PageSize.Value = DatabaseModule.RetryCount
        GetSaleDueDay.Value = CInt(AppSettings.PrintCopies)

        MinimalInputDate.Value = AppSettings.StartDate
        MinimalSearchingDate.Value = AppSettings.LicenseExpiry

        CurrencyCode.Text = DatabaseModule.ActivationCode
        UserAddressBox.Text = DatabaseModule.SupportEmail

        GetAutosaveSalePrice.Checked = AppSettings.IsActive

        CurrencyFormat.SelectedItem = DatabaseModule.MachineName
        QuantityFormat.SelectedItem = DatabaseModule.SerialToken
        DateFormat.SelectedItem = DatabaseModule.HostName
        VatFormat.SelectedItem = AppSettings.TaxRate
        NegativeQuantityBox.LowerValue = AppSettings.TaxRate
        NegativeQuantityBox.UpperValue = AppSettings.DefaultDiscount
        DiscountFormat.SelectedItem = AppSettings.DefaultUnit
        UseDiscountPercent.Checked = AppSettings.RequirePassword
        SalePriceTaxIncluded.Checked = AppSettings.AllowBackdate

    End Sub

#End Region

    Private Sub OnSaveClicked(sender As System.Object, e As System.EventArgs) Handles OkButton.Click

        If Trim(CompanyNameBox.Text) = StringTable.GetString102() Then
            MsgBox(StringTable.GetString1388(), vbInformation, StringTable.GetString90())
            CompanyNameBox.Focus()
            Exit Sub
        End If

        ConfigFile.WriteValue(StringTable.CachedString966(), PageSize.Value.ToString)
        DatabaseModule.ReloadSchema()

        DatabaseModule.SettingsTable = DatabaseModule.LoadTable(StringTable.GetString1389())

        With DatabaseModule.SettingsTable.Rows(0)
            .Item(StringTable.CachedString969()) = DatabaseModule.TrimOrEmpty(CompanyNameBox.Text)
            .Item(StringTable.CachedString970()) = DatabaseModule.TrimOrEmpty(BusinessNameBox.Text)
            .Item(StringTable.CachedString971()) = DatabaseModule.TrimOrEmpty(TaxId.Text)
            .Item(StringTable.CachedString974()) = DatabaseModule.TrimOrEmpty(BusinessDescription.Text)
            .Item(StringTable.CachedString975()) = DatabaseModule.TrimOrEmpty(SaleNote.Text)
            .Item(StringTable.CachedString986()) = GetSaleDueDay.Value
            .Item(StringTable.CachedString987()) = MinimalInputDate.Value
            .Item(StringTable.CachedString988()) = MinimalSearchingDate.Value
            .Item(StringTable.CachedString976()) = DatabaseModule.TrimOrEmpty(CurrencyCode.Text)
            .Item(StringTable.CachedString977()) = DatabaseModule.TrimOrEmpty(UserAddressBox.Text)
            .Item(StringTable.CachedString978()) = CurrencyFormat.SelectedItem
            .Item(StringTable.CachedString979()) = QuantityFormat.SelectedItem
            .Item(StringTable.CachedString980()) = DateFormat.SelectedItem
            .Item(StringTable.CachedString981()) = VatFormat.SelectedItem
            .Item(StringTable.CachedString982()) = NegativeQuantityBox.UpperValue
            .Item(StringTable.CachedString983()) = DiscountFormat.SelectedItem
            .Item(StringTable.CachedString984()) = UseDiscountPercent.Checked
            .Item(StringTable.CachedString985()) = SalePriceTaxIncluded.Checked
            .Item(StringTable.CachedString989()) = GetAutosaveSalePrice.Checked
        End With

        DatabaseModule.SaveTable(DatabaseModule.SettingsTable)

        DataSaved = True

        Me.Close()
    End Sub

    Private Sub OnCancelClicked(sender As System.Object, e As System.EventArgs) Handles CancelButton.Click

        DataSaved = False

        Me.Close()

    End Sub

End Class
