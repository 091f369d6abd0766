Option Compare Text

Imports App.Strings

Partial Public Class BusinessSetupForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new control to one of
    ''' these fields moves those handlers to the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents textBox12 As TextBox
    ''' <summary>
    ''' Nothing from textBox12 through label74 is read or written by the load and save handlers
    ''' below.
    ''' </summary>
    Friend WithEvents label47 As Label
    Friend WithEvents label48 As Label
    Friend WithEvents numericUpDown7 As NumericUpDown
    Friend WithEvents comboBox15 As ComboBox
    Friend WithEvents label49 As Label
    Friend WithEvents comboBox16 As ComboBox
    Friend WithEvents label50 As Label
    Friend WithEvents comboBox17 As ComboBox
    Friend WithEvents label51 As Label
    Friend WithEvents comboBox18 As ComboBox
    Friend WithEvents label52 As Label
    Friend WithEvents comboBox19 As ComboBox
    Friend WithEvents label53 As Label
    Friend WithEvents comboBox20 As ComboBox
    Friend WithEvents label54 As Label
    Friend WithEvents comboBox21 As ComboBox
    Friend WithEvents label55 As Label
    Friend WithEvents comboBox22 As ComboBox
    Friend WithEvents label56 As Label
    Friend WithEvents comboBox23 As ComboBox
    Friend WithEvents label57 As Label
    Friend WithEvents textBox13 As TextBox
    Friend WithEvents textBox14 As TextBox
    Friend WithEvents label58 As Label
    Friend WithEvents textBox15 As TextBox
    Friend WithEvents label59 As Label
    Friend WithEvents label60 As Label
    Friend WithEvents numericUpDown8 As NumericUpDown
    Friend WithEvents textBox16 As TextBox
    Friend WithEvents label61 As Label
    Friend WithEvents textBox17 As TextBox
    Friend WithEvents textBox18 As TextBox
    Friend WithEvents button3 As Button
    Friend WithEvents textBox19 As TextBox
    Friend WithEvents button4 As Button
    Friend WithEvents label62 As Label
    Friend WithEvents label63 As Label
    Friend WithEvents comboBox24 As ComboBox
    Friend WithEvents label64 As Label
    Friend WithEvents label65 As Label
    Friend WithEvents label66 As Label
    Friend WithEvents label67 As Label
    Friend WithEvents label68 As Label
    Friend WithEvents label73 As Label
    Friend WithEvents label74 As Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal held between Minimum and Maximum. Setting it from code
    ''' outside that range throws ArgumentOutOfRangeException, so clamp a stored due day before
    ''' assigning it.
    ''' </summary>
    Friend WithEvents saleDueDay As NumericUpDown
    Friend WithEvents autosaveSalePrice As CheckBox
    ''' <summary>
    ''' vatTextBox takes its DisplayFormat from the stored VAT format at load, and its Value is
    ''' saved as the default VAT value in the settings row.
    ''' </summary>
    Friend WithEvents vatTextBox As NumericTextBox
    Friend WithEvents companyAddress As TextBox
    Friend WithEvents label82 As Label
    ''' <summary>
    ''' CompanyNameBox is the only field checked before saving: saving stops while its trimmed text
    ''' equals StringTable.GetString102(), and otherwise it is stored through TrimOrEmpty.
    ''' </summary>
    Friend WithEvents CompanyNameBox As TextBox

    ''' <summary>
    ''' The format combos are filled from stored settings by setting SelectedItem at load, and their
    ''' SelectedItem values are written back unchanged on save.
    ''' </summary>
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
    ''' <summary>
    ''' Both date pickers take stored dates at load; DateTimePicker.Value throws
    ''' ArgumentOutOfRangeException for a date outside MinDate through MaxDate, so stored dates must
    ''' fall in that range.
    ''' </summary>
    Friend WithEvents MinimalInputDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents InputDateLabel As System.Windows.Forms.Label
    Friend WithEvents MinimalSearchingDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents SearchingDateLabel As System.Windows.Forms.Label

#Region " Load status sub "

    ''' <summary>
    ''' Reloads SettingsTable, then copies stored values from DatabaseModule and AppSettings into
    ''' the editing controls; nothing is written back until OK is clicked, so closing the form any
    ''' other way discards edits.
    ''' </summary>
    Private Sub OnFormLoad(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Initializing title
        Me.Text = System.Windows.Forms.Application.ProductName & StringTable.GetString1386()

        ' SettingsTable is shared module state, and reassigning it here replaces whatever table an
        ' earlier caller had loaded.
        DatabaseModule.SettingsTable = DatabaseModule.LoadTable(StringTable.GetString1387())
        CompanyNameBox.Text = DatabaseModule.UserName
        companyAddress.Text = DatabaseModule.CompanyName
        TaxId.Text = AppSettings.TaxId
        BusinessDescription.Text = Trim(AppSettings.BusinessDescription)
        SaleNote.Text = Trim(AppSettings.SaleNote)

        PageSize.Value = DatabaseModule.PageSize
        ' CInt rounds halves to the nearest even integer, so 14.5 becomes 14. It throws
        ' InvalidCastException for non-numeric input and OverflowException for values outside the
        ' Integer range.
        SaleDueDay.Value = CInt(AppSettings.SaleDueDay)

        MinimalInputDate.Value = AppSettings.StartDate
        MinimalSearchingDate.Value = AppSettings.MinimalSearchingDate

        CurrencyCode.Text = DatabaseModule.CurrencyCode
        CurrencyName.Text = DatabaseModule.CurrencyName

        AutosaveSalePrice.Checked = AppSettings.AutosaveSalePrice

        ' SelectedItem picks an entry only when the stored value equals one of the combo's items,
        ' so the item lists must already be filled when Load runs.
        CurrencyFormat.SelectedItem = DatabaseModule.CurrencyFormat
        QuantityFormat.SelectedItem = DatabaseModule.QuantityFormat
        DateFormat.SelectedItem = DatabaseModule.DateFormat
        VatFormat.SelectedItem = AppSettings.VatFormat
        VatTextBox.DisplayFormat = AppSettings.VatFormat
        VatTextBox.Value = AppSettings.DefaultVat
        DiscountFormat.SelectedItem = AppSettings.DiscountFormat
        UseDiscountPercent.Checked = AppSettings.UseDiscountPercent
        SalePriceTaxIncluded.Checked = AppSettings.SalePriceTaxIncluded

    End Sub

#End Region

    ''' <summary>
    ''' Runs in this order: validate the name, write the page size to the config file, reload the
    ''' schema and the settings table, copy every field into the first settings row, save, then
    ''' close.
    ''' </summary>
    Private Sub OnSaveClicked(sender As System.Object, e As System.EventArgs) Handles OkButton.Click

        ' Under Option Compare Text this = comparison is case-insensitive. Because of Trim,
        ' surrounding spaces alone do not change the outcome.
        If Trim(CompanyNameBox.Text) = StringTable.GetString102() Then
            MsgBox(StringTable.GetString1388(), vbInformation, StringTable.GetString90())
            CompanyNameBox.Focus()
            Exit Sub
        End If

        ' The page size goes to the config file rather than the settings row, and it is written
        ' before both ReloadSchema and the table reload that follow.
        ConfigFile.WriteValue(StringTable.CachedString966(), PageSize.Value.ToString)
        DatabaseModule.ReloadSchema()

        ' Because the table is reloaded after ReloadSchema, the edits below go onto a freshly read
        ' row rather than the one loaded in OnFormLoad.
        DatabaseModule.SettingsTable = DatabaseModule.LoadTable(StringTable.GetString1389())

        ' All settings live in row 0, so the table must hold at least one row; an empty table
        ' throws IndexOutOfRangeException here.
        With DatabaseModule.SettingsTable.Rows(0)
            .Item(StringTable.CachedString969()) = DatabaseModule.TrimOrEmpty(CompanyNameBox.Text)
            .Item(StringTable.CachedString970()) = DatabaseModule.TrimOrEmpty(companyAddress.Text)
            .Item(StringTable.CachedString971()) = DatabaseModule.TrimOrEmpty(TaxId.Text)
            .Item(StringTable.CachedString974()) = DatabaseModule.TrimOrEmpty(BusinessDescription.Text)
            .Item(StringTable.CachedString975()) = DatabaseModule.TrimOrEmpty(SaleNote.Text)
            ' NumericUpDown.Value is a Decimal, so this column receives a Decimal; a due day of 30
            ' is stored as 30D.
            .Item(StringTable.CachedString986()) = SaleDueDay.Value
            .Item(StringTable.CachedString987()) = MinimalInputDate.Value
            .Item(StringTable.CachedString988()) = MinimalSearchingDate.Value
            .Item(StringTable.CachedString976()) = DatabaseModule.TrimOrEmpty(CurrencyCode.Text)
            .Item(StringTable.CachedString977()) = DatabaseModule.TrimOrEmpty(CurrencyName.Text)
            .Item(StringTable.CachedString978()) = CurrencyFormat.SelectedItem
            .Item(StringTable.CachedString979()) = QuantityFormat.SelectedItem
            .Item(StringTable.CachedString980()) = DateFormat.SelectedItem
            .Item(StringTable.CachedString981()) = VatFormat.SelectedItem
            .Item(StringTable.CachedString982()) = VatTextBox.Value
            .Item(StringTable.CachedString983()) = DiscountFormat.SelectedItem
            .Item(StringTable.CachedString984()) = UseDiscountPercent.Checked
            .Item(StringTable.CachedString985()) = SalePriceTaxIncluded.Checked
            .Item(StringTable.CachedString989()) = AutosaveSalePrice.Checked
        End With

        ' If SaveTable throws, the lines below it do not run, so DataSaved keeps its previous
        ' value and the form stays open.
        DatabaseModule.SaveTable(DatabaseModule.SettingsTable)

        ' This is the only path that sets DataSaved to True, and it is reached only after the row
        ' has been saved.
        DataSaved = True

        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without writing anything. Setting DataSaved to False overrides any True left by an
    ''' earlier save on this form instance.
    ''' </summary>
    Private Sub OnCancelClicked(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click

        DataSaved = False

        Me.Close()

    End Sub

End Class
