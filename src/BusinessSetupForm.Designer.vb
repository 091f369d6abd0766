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

    Friend WithEvents _mainTabs As System.Windows.Forms.TabControl
    Friend WithEvents _generalTab As System.Windows.Forms.TabPage
    Friend WithEvents _businessTypeLabel As System.Windows.Forms.Label
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _descriptionLabel As System.Windows.Forms.Label
    Friend WithEvents _customerNameLabel As System.Windows.Forms.Label
    Friend WithEvents _businessDescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _saleNote As System.Windows.Forms.TextBox
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents _pageSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents _currencyName As System.Windows.Forms.TextBox
    Friend WithEvents _currencyNameLabel As System.Windows.Forms.Label
    Friend WithEvents _currencyCode As System.Windows.Forms.TextBox
    Friend WithEvents _comboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _comboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _comboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents _label17 As System.Windows.Forms.Label
    Friend WithEvents _comboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents _label18 As System.Windows.Forms.Label
    Friend WithEvents _addressLine1Box As System.Windows.Forms.TextBox
    Friend WithEvents _addressLine2Box As System.Windows.Forms.TextBox
    Friend WithEvents _addressLine1Label As System.Windows.Forms.Label
    Friend WithEvents _addressLine3Box As System.Windows.Forms.TextBox
    Friend WithEvents _addressLine2Label As System.Windows.Forms.Label
    Friend WithEvents _addressLine3Label As System.Windows.Forms.Label
    Friend WithEvents _numericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents _phoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _label22 As System.Windows.Forms.Label
    Friend WithEvents _emailBox As System.Windows.Forms.TextBox
    Friend WithEvents _textBox9 As System.Windows.Forms.TextBox
    Friend WithEvents _button1 As System.Windows.Forms.Button
    Friend WithEvents _faxBox As System.Windows.Forms.TextBox
    Friend WithEvents _button2 As System.Windows.Forms.Button
    Friend WithEvents _faxLabel As System.Windows.Forms.Label
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _comboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents _label25 As System.Windows.Forms.Label
    Friend WithEvents _countryLabel As System.Windows.Forms.Label
    Friend WithEvents _emailLabel As System.Windows.Forms.Label
    Friend WithEvents _label28 As System.Windows.Forms.Label
    Friend WithEvents _cityLabel As System.Windows.Forms.Label
    Friend WithEvents _label30 As System.Windows.Forms.Label
    Friend WithEvents _label42 As System.Windows.Forms.Label
    Friend WithEvents _discountLabel As System.Windows.Forms.Label
    Friend WithEvents _discountUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label44 As System.Windows.Forms.Label
    Friend WithEvents _label45 As System.Windows.Forms.Label
    Friend WithEvents _numericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents _label46 As System.Windows.Forms.Label
    Friend WithEvents _textBox12 As System.Windows.Forms.TextBox
    Friend WithEvents _label47 As System.Windows.Forms.Label
    Friend WithEvents _label48 As System.Windows.Forms.Label
    Friend WithEvents _numericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents _comboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents _label49 As System.Windows.Forms.Label
    Friend WithEvents _comboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents _label50 As System.Windows.Forms.Label
    Friend WithEvents _comboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents _label51 As System.Windows.Forms.Label
    Friend WithEvents _comboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents _label52 As System.Windows.Forms.Label
    Friend WithEvents _comboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents _label53 As System.Windows.Forms.Label
    Friend WithEvents _comboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents _label54 As System.Windows.Forms.Label
    Friend WithEvents _comboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents _label55 As System.Windows.Forms.Label
    Friend WithEvents _comboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents _label56 As System.Windows.Forms.Label
    Friend WithEvents _comboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents _label57 As System.Windows.Forms.Label
    Friend WithEvents _textBox13 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox14 As System.Windows.Forms.TextBox
    Friend WithEvents _label58 As System.Windows.Forms.Label
    Friend WithEvents _textBox15 As System.Windows.Forms.TextBox
    Friend WithEvents _label59 As System.Windows.Forms.Label
    Friend WithEvents _label60 As System.Windows.Forms.Label
    Friend WithEvents _numericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents _textBox16 As System.Windows.Forms.TextBox
    Friend WithEvents _label61 As System.Windows.Forms.Label
    Friend WithEvents _textBox17 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox18 As System.Windows.Forms.TextBox
    Friend WithEvents _button3 As System.Windows.Forms.Button
    Friend WithEvents _textBox19 As System.Windows.Forms.TextBox
    Friend WithEvents _button4 As System.Windows.Forms.Button
    Friend WithEvents _label62 As System.Windows.Forms.Label
    Friend WithEvents _label63 As System.Windows.Forms.Label
    Friend WithEvents _comboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents _label64 As System.Windows.Forms.Label
    Friend WithEvents _label65 As System.Windows.Forms.Label
    Friend WithEvents _label66 As System.Windows.Forms.Label
    Friend WithEvents _label67 As System.Windows.Forms.Label
    Friend WithEvents _label68 As System.Windows.Forms.Label
    Friend WithEvents _label73 As System.Windows.Forms.Label
    Friend WithEvents _label74 As System.Windows.Forms.Label
    Friend WithEvents _saleDueDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents _autosaveSalePrice As System.Windows.Forms.CheckBox
    Friend WithEvents _vatTextBox As NumericTextBox
    Friend WithEvents _companyAddress As System.Windows.Forms.TextBox
    Friend WithEvents _label82 As System.Windows.Forms.Label
    Friend WithEvents _companyName As System.Windows.Forms.TextBox
    Friend WithEvents _label83 As System.Windows.Forms.Label
    Friend WithEvents _currencyFormatBox As System.Windows.Forms.ComboBox
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _quantityFormatBox As System.Windows.Forms.ComboBox
    Friend WithEvents _headerLabel As System.Windows.Forms.Label
    Friend WithEvents _vatFormatBox As System.Windows.Forms.ComboBox
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _dateFormatBox As System.Windows.Forms.ComboBox
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents _label88 As System.Windows.Forms.Label
    Friend WithEvents _npwpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _salePriceTaxBox As System.Windows.Forms.CheckBox
    Friend WithEvents _okButton As System.Windows.Forms.Button
    Friend WithEvents _cancelButton As System.Windows.Forms.Button
    Friend WithEvents _companyLabel As System.Windows.Forms.Label
    Friend WithEvents _discountFormatBox As System.Windows.Forms.ComboBox
    Friend WithEvents _useDiscountPercentBox As System.Windows.Forms.CheckBox
    Friend WithEvents _minimalInputDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _inputDateLabel As System.Windows.Forms.Label
    Friend WithEvents _minimalSearchingDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _label86 As System.Windows.Forms.Label

    Friend DataSaved As Boolean
End Class
