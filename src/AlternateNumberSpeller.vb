' Spells a numeric string as words from StringTable entries, taking the decimal separator and
' currency name from DatabaseModule. SpellNumberText fills the module-level word arrays, splits
' the input at the separator and passes each part to SpellInteger. SpellInteger walks the digits
' in groups of three and calls SpellTwoDigits for each tens-and-units pair, so the private
' functions depend on SpellNumberText having run first.
Option Compare Text
Imports App.Strings

Module AlternateNumberSpeller
    Private digitWords() As String
    Private teenWords() As String

    ''' <summary>
    ''' The argument is the tens digit followed by the units digit; a tens digit matching
    ''' StringTable.GetString307 indexes teenWords by the pair's value minus 10.
    ''' </summary>
    Private Function SpellTwoDigits(ByVal numberText As String) As String
        Dim stAns As String
        If Left(numberText, 1) = StringTable.GetString307() Then
            stAns = teenWords(CInt(numberText) - 10)
        Else
            Dim stHurufBelakang As String = digitWords(CInt(Mid(numberText, 2, 1)))
            stAns = digitWords(CInt(Left(numberText, 1))) & StringTable.GetString1498() & stHurufBelakang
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
        ' CInt drops leading zeros and throws on an empty part or on text outside the Integer
        ' range.
        stTmp = CInt(numberText).ToString
        stDepan = Left(stTmp, 1)
        lnLen = Len(stTmp)
        i = 2
        ' Rebuilds the digits reversed and separated by GetString1478, so "123" splits into 3, 2,
        ' 1 and index 0 is the units digit.
        Do While i <= lnLen
            stDepan = Mid(stTmp, i, 1) & StringTable.GetString1478() & stDepan
            i += 1
        Loop
        digits = Split(stDepan, StringTable.GetString1478())
        stTmp = StringTable.GetString102()
        i = 0
        Do While i <= digits.Length - 1
            i2 = i Mod 3
            Select Case digits(i)
                Case StringTable.GetString50()
                Case Else
                    Select Case i2
                        Case 1
                            ' Replaces the units word, since the pair spelling covers both digits.
                            stTmp = SpellTwoDigits(digits(i) & digits(i - 1))
                        Case 0
                            stTmp = digitWords(CInt(digits(i)))
                        Case 2
                            Select Case digits(i)
                                Case StringTable.GetString307()
                                    stTmp = StringTable.GetString1499() & stTmp
                                Case Else
                                    stTmp = digitWords(CInt(digits(i))) & StringTable.GetString1500() & stTmp
                            End Select
                    End Select
            End Select
            ' An index with mod 3 equal to 2 closes a group, which gets the scale suffix chosen by
            ' i and goes in front of the lower groups in stBelakang; for "1234" the group 234
            ' closes at i = 2 with no scale.
            If i2 = 2 Then
                If stTmp <> StringTable.GetString102() Then
                    Select Case i
                        Case Is >= 9
                            stTmp = stTmp & StringTable.GetString1501()
                        Case Is >= 6
                            stTmp = stTmp & StringTable.GetString1502()
                        Case Is >= 3
                            If stTmp = StringTable.GetString1503() Then
                                stTmp = StringTable.GetString1504()
                            Else
                                stTmp = stTmp & StringTable.GetString1505()
                            End If
                    End Select
                    stBelakang = stTmp & stBelakang
                    stTmp = StringTable.GetString102()
                End If
            End If
            i += 1
        Loop
        ' Flushes a last group of fewer than three digits; i now equals the digit count, so "1234"
        ' gives i = 4 and the >= 3 scale.
        If stTmp <> StringTable.GetString102() Then
            Select Case i
                Case Is >= 9
                    stTmp = stTmp & StringTable.GetString1501()
                Case Is >= 6
                    stTmp = stTmp & StringTable.GetString1502()
                Case Is >= 3
                    If stTmp = StringTable.GetString1503() Then
                        stTmp = StringTable.GetString1504()
                    Else
                        stTmp = stTmp & StringTable.GetString1505()
                    End If
            End Select
            stBelakang = stTmp & stBelakang
        End If
        SpellInteger = stBelakang
    End Function

    Public Function SpellNumberText(ByVal numberText As String) As String
        Dim stAns As String
        Dim stDesimal As String = StringTable.GetString102()
        digitWords = Split(StringTable.GetString1506(), StringTable.GetString306())
        teenWords = Split(StringTable.GetString1507(), StringTable.GetString306())
        ' Because SpellInteger goes through CInt, a decimal part "05" is spelled like "5"; parts
        ' past the second are ignored.
        Dim parts() As String = Split(Trim(numberText), DatabaseModule.DecimalSeparator)
        stAns = SpellInteger(parts(0))
        If stAns = StringTable.GetString102() Then
            stAns = StringTable.GetString1508()
        End If
        If parts.Length > 1 Then
            stDesimal = SpellInteger(parts(1))
            If stDesimal = StringTable.GetString102() Then
                stDesimal = StringTable.GetString1508()
            End If
            stDesimal = StringTable.GetString1509() & stDesimal & StringTable.GetString1510()
        End If
        ' CurrencyName comes after the decimal words here. NumberSpeller puts it between the
        ' integer and the decimal words.
        SpellNumberText = stAns & stDesimal & DatabaseModule.CurrencyName
    End Function
End Module
