' Spells a numeric string as words from StringTable entries, using separate digit, teen and tens
' word arrays along with DatabaseModule's decimal separator and currency name. SpellNumberText
' loads the arrays into module fields on each call, splits the input at the separator and spells
' each part through SpellInteger. SpellInteger reverses the digits, walks them in groups of three
' with scale suffixes, and calls SpellTwoDigits for tens-and-units pairs.
Option Compare Text
Imports App.Strings

Module NumberSpeller
    Private digitWords() As String
    Private tensWords() As String
    Private teenWords() As String

    ''' <summary>
    ''' Takes the tens digit followed by the units digit; a tens digit matching GetString307 indexes
    ''' teenWords by the value minus 10, and any other tens digit takes its word from tensWords.
    ''' </summary>
    Private Function SpellTwoDigits(ByVal numberText As String) As String
        Dim stAns As String
        If Left(numberText, 1) = StringTable.GetString307() Then
            stAns = teenWords(CInt(numberText) - 10)
        Else
            Dim stHurufBelakang As String = digitWords(CInt(Mid(numberText, 2, 1)))
            stAns = tensWords(CInt(Left(numberText, 1)))
            ' A units word equal to the initial GetString102 value gets GetString1478 appended
            ' instead of the joiner and units word.
            If stHurufBelakang = StringTable.GetString102() Then
                stAns += StringTable.GetString1478()
            Else
                stAns = stAns & StringTable.GetString1469() & stHurufBelakang
            End If
        End If
        SpellTwoDigits = stAns
    End Function

    Private Function SpellInteger(ByVal numberText As String) As String
        Dim i As Integer
        Dim i2 As Integer
        Dim stTmp As String
        Dim stBelakang As String = StringTable.GetString102()
        Dim stDepan As String
        Dim lnLen As Integer
        Dim digits() As String
        stTmp = CInt(numberText).ToString
        stDepan = Left(stTmp, 1)
        lnLen = Len(stTmp)
        i = 2
        Do While i <= lnLen
            ' Reverses the digits so that "123" splits into 3, 2, 1, index 0 is the units digit
            ' and every third index starts a new group.
            stDepan = Mid(stTmp, i, 1) & StringTable.GetString1478() & stDepan
            i += 1
        Loop
        digits = Split(stDepan, StringTable.GetString1478())
        stTmp = StringTable.GetString102()
        i = 0
        Do While i <= digits.Length - 1
            i2 = i Mod 3
            ' A digit matching GetString50 adds no words; at the tens position the units word
            ' already in stTmp stays.
            Select Case digits(i)
                Case StringTable.GetString50()
                Case Else
                    Select Case i2
                        Case 1
                            stTmp = SpellTwoDigits(digits(i) & digits(i - 1))
                        Case 0
                            stTmp = digitWords(CInt(digits(i)))
                        Case 2
                            stTmp = digitWords(CInt(digits(i))) & StringTable.GetString1479() & stTmp
                    End Select
            End Select
            ' A group completes at i mod 3 = 2 and takes the scale suffix for its position before
            ' being prepended to stBelakang; a group whose words are still the initial value gets
            ' no suffix.
            If i2 = 2 Then
                If stTmp <> StringTable.GetString102() Then
                    Select Case i
                        Case Is >= 9
                            stTmp = stTmp & StringTable.GetString1480()
                        Case Is >= 6
                            stTmp = stTmp & StringTable.GetString1481()
                        Case Is >= 3
                            stTmp = stTmp & StringTable.GetString1482()
                    End Select
                    stBelakang = stTmp & stBelakang
                    stTmp = StringTable.GetString102()
                End If
            End If
            i += 1
        Loop
        ' Flushes a final group of fewer than three digits; i equals the digit count here, so a
        ' 7-digit input takes the >= 6 suffix.
        If stTmp <> StringTable.GetString102() Then
            Select Case i
                Case Is >= 9
                    stTmp = stTmp & StringTable.GetString1480()
                Case Is >= 6
                    stTmp = stTmp & StringTable.GetString1481()
                Case Is >= 3
                    stTmp = stTmp & StringTable.GetString1482()
            End Select
            stBelakang = stTmp & stBelakang
        End If
        SpellInteger = stBelakang
    End Function

    Public Function SpellNumberText(ByVal numberText As String) As String
        Dim stAns As String
        Dim stDesimal As String = StringTable.GetString102()
        Dim parts() As String
        digitWords = Split(StringTable.GetString1483(), StringTable.GetString306())
        teenWords = Split(StringTable.GetString1484(), StringTable.GetString306())
        tensWords = Split(StringTable.GetString1485(), StringTable.GetString306())
        parts = Split(Trim(numberText), DatabaseModule.DecimalSeparator)
        stAns = SpellInteger(parts(0))
        ' Integer words equal to GetString1487 take only the currency name, while all others also
        ' get GetString660 after it.
        Select Case stAns
            Case StringTable.GetString102()
                stAns = StringTable.GetString1486() & DatabaseModule.CurrencyName
            Case StringTable.GetString1487()
                stAns = stAns & DatabaseModule.CurrencyName
            Case Else
                stAns = stAns & DatabaseModule.CurrencyName & StringTable.GetString660()
        End Select
        If parts.Length > 1 Then
            stDesimal = SpellInteger(parts(1))
            ' Decimal words equal to GetString1487 are replaced whole by GetString1489 rather than
            ' being wrapped.
            Select Case stDesimal
                Case StringTable.GetString102()
                    stDesimal = StringTable.GetString1488()
                Case StringTable.GetString1487()
                    stDesimal = StringTable.GetString1489()
                Case Else
                    stDesimal = StringTable.GetString1490() & stDesimal & StringTable.GetString1491()
            End Select
        End If
        SpellNumberText = stAns & stDesimal
    End Function
End Module
