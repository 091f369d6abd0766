Partial Public Class BusinessSetupForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new control to one of
    ''' these fields moves those handlers to the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents textBox12 As TextBox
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
    Friend WithEvents vatTextBox As NumericTextBox
    Friend WithEvents companyAddress As TextBox
    Friend WithEvents label82 As Label
    Friend WithEvents companyName As TextBox

End Class
