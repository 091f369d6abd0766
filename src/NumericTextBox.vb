' Wraps a single text box in a control that holds a Decimal value and shows it through a display
' format string. When the box gains focus, Formatting rewrites the text into an editable form and
' selects it. While the user types, KeyPress filters the keys. On Validated, ParseText turns the
' text back into the Decimal, reformats it and ValueChanged fires. The _hadFocus flag ties focus
' to parsing, and the two size handlers keep the control and the inner box the same size.
Option Compare Text

Imports System.ComponentModel
Imports System.Globalization
Imports App.Strings

<System.ComponentModel.DefaultEvent("Validated")> _
Public Class NumericTextBox

    Private Sub UserControl_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Text1.Width = Me.Width
        ' The control's height always follows the box's height, so a vertical resize of the
        ' control snaps back to the box's height.
        Me.Height = Text1.Height
    End Sub

    Private Sub Text1_GotFocus(sender As Object, e As EventArgs) Handles Text1.GotFocus
        ' Replaces the formatted display text with Formatting's form of the stored value, and
        ' selecting it all lets the first key typed overwrite it.
        Text1.Text = Formatting()
        Text1.SelectAll()
        ' Arms ParseText, so the text is reparsed only after the box has had focus; a Validated
        ' without a prior focus keeps the stored value.
        _hadFocus = True
    End Sub

    Private Sub Text1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Text1.KeyPress

        Dim SBDesimal As String
        Dim keyAscii As Integer


        keyAscii = Asc(e.KeyChar)
        SBDesimal = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        ' Allows digits, the current culture's decimal separator, the StringTable character,
        ' Backspace (8), Escape (27) and Enter (13); any other key is cancelled by turning it into
        ' a null character.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> SBDesimal And e.KeyChar <> StringTable.GetString1469() And Not keyAscii = 8 And Not keyAscii = 27 And Not keyAscii = 13 Then
            e.KeyChar = vbNullChar
        ElseIf keyAscii <> 8 Then
            ' MaxLength counts the characters the typed key would join (the text less its
            ' selection), and 0 disables the cap; with MaxLength 5 and five characters, every key
            ' but Backspace is dropped.
            If Len(Text1.Text) - Text1.SelectionLength >= _maxLength And _maxLength <> 0 Then
                e.KeyChar = vbNullChar
            ElseIf Chr(keyAscii) = SBDesimal Then
                ' InStr returns 0 when the separator is absent, so only a second separator is
                ' dropped: with "12.5" in the box, typing "." is ignored.
                If InStr(1, Text1.Text, SBDesimal, CompareMethod.Text) Then
                    e.KeyChar = vbNullChar
                End If
            End If
        End If
        ' Raised for every key, including cancelled ones, which arrive as a null character.
        RaiseEvent CharEntered(e.KeyChar)
    End Sub

    Private Sub Desimal_SizeChanged(sender As Object, e As EventArgs) Handles Text1.SizeChanged
        ' Changing Width here raises Resize, which copies the same width back to the box, so the
        ' two handlers settle once the widths match.
        Me.Width = Text1.Width
        Me.Height = Text1.Height
    End Sub

    Private Sub Text1_Validated(sender As Object, e As EventArgs) Handles Text1.Validated
        ParseText()

        ' Raised on every Validated, even when ParseText skipped the reparse because the box never
        ' had focus.
        RaiseEvent ValueChanged(sender, e)

    End Sub

    Public Function GetText() As String
        ' Returns the raw box text, which between focus and validation can differ from Value.
        Return Text1.Text
    End Function

    <DefaultValue(True)> _
    Public Property InputEnabled() As Boolean
        Get
            Return Text1.Enabled
        End Get
        Set(ByVal value As Boolean)
            Text1.Enabled = value
        End Set
    End Property

    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            MyBase.Font = value
        End Set
    End Property

    Friend Event ValueChanged As ValueChangedHandler
    Public Event CharEntered As CharEnteredHandler

    Friend Delegate Sub ValueChangedHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub CharEnteredHandler(ByVal keyChar As Char)

#Region "Properties"

    Public Function GetBorderStyle() As System.Windows.Forms.BorderStyle
        Return Text1.BorderStyle
    End Function

    Public Sub SetBorderStyle(ByVal value As System.Windows.Forms.BorderStyle)
        Text1.BorderStyle = value
    End Sub

    ' Deklarasi
    Private DecimalFormat As String
    Private DecimalValue As Decimal
    ''' <summary>
    ''' As a Byte, the length cap is limited to 0 to 255.
    ''' </summary>
    Private _maxLength As Byte

    <DefaultValue(0)> _
    Public Property Value() As Decimal
        Get
            Return DecimalValue
        End Get
        Set(ByVal value As Decimal)
            DecimalValue = value
            ' Setting Value reformats the box text at once with DisplayFormat.
            Text1.Text = Format(DecimalValue, DecimalFormat)
        End Set
    End Property

    <DefaultValue("#,##0")> _
    Public Property DisplayFormat() As String
        Get
            Return DecimalFormat
        End Get
        Set(ByVal value As String)
            DecimalFormat = value
            Text1.Text = Format(DecimalValue, DecimalFormat)
        End Set
    End Property

    <DefaultValue(0)> _
    Public Property MaxLength() As Byte
        Get
            Return _maxLength
        End Get
        Set(ByVal value As Byte)
            _maxLength = value
        End Set
    End Property

#End Region
#Region "Methode"
    Private _hadFocus As Boolean = False

    Private Sub ParseText()
        If _hadFocus Then
            _hadFocus = False
            If IsNumeric(Text1.Text) Then
                ' The string converts to Decimal implicitly under the current culture; text that
                ' IsNumeric rejects resets the value to 0 instead.
                DecimalValue = Text1.Text
            Else
                DecimalValue = 0.0
            End If

            Value = DecimalValue
            Text1.Text = Format(DecimalValue, DecimalFormat)
        End If
    End Sub

    Private Function Formatting() As String
        ' Rutin Formatting

        Dim SBDesimal, MDDesimal() As String
        Dim srValue As String
        Dim rmDecimal As Byte

        SBDesimal = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        srValue = Format(DecimalValue, StringTable.GetString1529())

        MDDesimal = Split(srValue, SBDesimal)

        ' An upper bound of 0 means the separator does not occur in the formatted text, so it is
        ' returned unchanged.
        Select Case UBound(MDDesimal)
            Case 0 ' Rupiah

                Formatting = srValue

            Case Else ' Ada Desimalnya

                ' Counts the fraction digits, which sets the power of ten and the "F" precision
                ' used below.
                rmDecimal = Len(MDDesimal(1))

                ' The fraction digits are divided back to a fraction written with as many
                ' digits, e.g. "50" over 10^2 gives 0.50, so a trailing zero stays.
                Formatting = MDDesimal(0) + SBDesimal + DatabaseModule.TakeRight((CDbl(CDec(MDDesimal(1))) / 10 ^ rmDecimal).ToString("F" & rmDecimal), rmDecimal)

        End Select

    End Function

#End Region

End Class
