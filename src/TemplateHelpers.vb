Option Compare Text

Imports App.Strings

Module TemplateHelpers

    ''' <summary>
    ''' Reads key from ConfigFile. When the stored value equals GetString102, it returns GetString50
    ''' instead. Because of Option Compare Text, that equality check ignores case.
    ''' </summary>
    Public Function ResolveValue(ByVal key As String) As String
        Dim result As String
        result = ConfigFile.ReadValue(key)
        If result = StringTable.GetString102() Then result = StringTable.GetString50()
        ResolveValue = result
    End Function


    ''' <summary>
    ''' Cuts the counter out of number by dropping prefix and suffix. For number INV0042/24 with
    ''' prefix INV and suffix /24, Mid(number, 4, 10-3-3) gives 0042. If prefix and suffix together
    ''' are longer than number, the length is negative and Mid throws. A non-numeric counter saves
    ''' nothing and raises no error.
    ''' </summary>
    Sub SaveNumberedEntry(ByVal key As String, ByVal value As String, ByVal number As String, ByVal prefix As String, _
    ByVal suffix As String)
        'tentukan nomer urutnya
        Dim counterText As String
        counterText = Mid(number, prefix.Length + 1, number.Length - prefix.Length - suffix.Length)

        If IsNumeric(counterText) Then
            'dapatkan no_id dari urutan
            'ambil tabel no_id
            DatabaseModule.ExecuteCommand(StringTable.CachedString856() & counterText & StringTable.CachedString857() & key & StringTable.CachedString858() & value)
            'update no_id dengan no_id baru
            ConfigFile.WriteValue(key, value)
        End If


    End Sub

    ''' <summary>
    ''' Reads template and counter from the first row matching key and value. An empty result throws
    ''' on Rows(0). When dtjournal_date is omitted it is Nothing, which is Date.MinValue, so date
    ''' placeholders format that date.
    ''' </summary>
    Sub LoadNumberedEntry(ByVal key As String, ByVal value As String, ByRef template As String, ByRef digitFormat As String, ByRef _
    counter As Integer, Optional ByVal dtjournal_date As Date = Nothing, _
    Optional ByRef prefix As String = "", Optional ByRef suffix As String = "", Optional ByRef result As String = "")
        Dim dt_urutan As DataTable
        dt_urutan = DatabaseModule.LoadTable(StringTable.CachedString859() & key & StringTable.CachedString858() & value)

        template = dt_urutan.Rows(0).Item(StringTable.GetString178()).ToString
        counter = dt_urutan.Rows(0).Item(StringTable.GetString182())

        FormatDatedLabel(template, digitFormat, dtjournal_date, prefix, suffix, counter, result)

    End Sub


    ''' <summary>
    ''' Splits template around its run of marker characters. For a 10-character template with the
    ''' run at position 4 and 4 long, prefix is Left(template, 3), digitFormat is Mid(template, 4,
    ''' 4) and suffix is Mid(template, 8). The result uses counter + 1 (41 gives 42 in that format),
    ''' but counter itself is not changed.
    ''' </summary>
    Sub FormatDatedLabel(ByVal template As String, ByRef digitFormat As String, ByVal labelDate As Date, Optional ByRef prefix As String = "", Optional ByRef suffix As String = "", Optional ByRef counter As Integer = Nothing, _
    Optional ByRef result As String = "")
        Dim markerPos As Integer
        Dim digitCount As Integer


        ' Only the first occurrence is used, and GetString50 is searched only when GetString303 is
        ' absent.
        markerPos = InStr(template, StringTable.GetString303(), CompareMethod.Text)
        If markerPos = 0 Then markerPos = InStr(template, StringTable.GetString50(), CompareMethod.Text)

        ' Without a marker, the caller's ByRef digitFormat, prefix and suffix are used unchanged,
        ' but date placeholders are still applied.
        If markerPos > 0 Then
            'hitung ada berapa digit bagian angka yang tercantum dalam nomer itu
            digitCount = 1
            ' InStr returning exactly markerPos + digitCount means the next character is a marker
            ' of either kind, so mixed runs count. Past the end InStr returns 0, which ends the
            ' loop.
            Do While InStr(markerPos + digitCount, template, StringTable.GetString303(), CompareMethod.Text) = markerPos + digitCount Or InStr(markerPos + digitCount, template, StringTable.GetString50(), CompareMethod.Text) = markerPos + digitCount
                digitCount = digitCount + 1
            Loop

            digitFormat = Mid(template, markerPos, digitCount)
            prefix = Left(template, markerPos - 1)
            suffix = Mid(template, markerPos + digitCount)
        End If
        ' Placeholders are applied only to prefix and suffix, so the digit run is never rewritten.
        prefix = ApplyDatePlaceholders(prefix, labelDate)
        suffix = ApplyDatePlaceholders(suffix, labelDate)
        'ubah counter ke depan
        result = prefix & Format(counter + 1, digitFormat) & suffix
    End Sub

    ''' <summary>
    ''' Replacements run in sequence on the already-replaced text, so changing their order can
    ''' change the output. Matching ignores case. Text equal to GetString102 is returned untouched.
    ''' </summary>
    Private Function ApplyDatePlaceholders(ByVal text As String, ByVal labelDate As Date) As String
        If text <> StringTable.GetString102() Then

            If InStr(text, StringTable.CachedString860(), CompareMethod.Text) > 0 Then
                text = Replace(text, StringTable.CachedString860(), Format(labelDate, StringTable.CachedString861()), , , _
                CompareMethod.Text)
            End If

            If InStr(text, StringTable.CachedString862(), CompareMethod.Text) > 0 Then
                text = Replace(text, StringTable.CachedString862(), Format(labelDate, StringTable.CachedString863()), , , _
                CompareMethod.Text)
            End If

            If InStr(text, StringTable.GetString567(), CompareMethod.Text) > 0 Then
                ' Month 1 to 12 becomes its Roman form through ToRoman.
                text = Replace(text, StringTable.GetString567(), ToRoman(labelDate.Month), , , CompareMethod.Text)
            End If

            If InStr(text, StringTable.GetString72(), CompareMethod.Text) > 0 Then
                text = Replace(text, StringTable.GetString72(), Format(labelDate, StringTable.GetString72()), , , CompareMethod.Text)
            End If

            If InStr(text, StringTable.CachedString864(), CompareMethod.Text) > 0 Then
                ' The full year is converted, for example 2024 splits into 2 thousands, 2 tens and
                ' a remainder of 4.
                text = Replace(text, StringTable.CachedString864(), ToRoman(labelDate.Year), , , CompareMethod.Text)
            End If

            If InStr(text, StringTable.CachedString865(), CompareMethod.Text) > 0 Then
                text = Replace(text, StringTable.CachedString865(), Format(labelDate, StringTable.CachedString865()), , , CompareMethod.Text)
            End If

            If InStr(text, StringTable.CachedString866(), CompareMethod.Text) > 0 Then
                ' CInt needs the CachedString865 format of the date to be numeric, otherwise it
                ' throws.
                text = Replace(text, StringTable.CachedString866(), ToRoman(CInt(Format(labelDate, StringTable.CachedString865()))), , , CompareMethod.Text)
            End If
        End If
        Return text
    End Function

    ''' <summary>
    ''' Splits number greedily into counts of 1000, 500, 100, 50, 10, 5 and 1. For 1994 that gives
    ''' 1, 1, 4, 1, 4, 0 with a remainder of 4. Zero yields an empty result. A negative number gives
    ''' negative counts, which makes StrDup throw.
    ''' </summary>
    Private Function ToRoman(ByVal number As Integer) As String
        Dim roman As String = StringTable.GetString102()
        Dim thousands, fiveHundreds, hundreds, fifties, tens, fives, rest As Integer

        rest = number
        thousands = rest \ 1000
        rest = rest - (thousands * 1000)
        fiveHundreds = rest \ 500
        rest = rest - (fiveHundreds * 500)
        hundreds = rest \ 100
        rest = rest - (hundreds * 100)
        fifties = rest \ 50
        rest = rest - (fifties * 50)
        tens = rest \ 10
        rest = rest - (tens * 10)
        fives = rest \ 5
        rest = rest - (fives * 5)

        roman = StrDup(thousands, StringTable.CachedString867())
        ' Four hundreds with a five-hundred present means 900, otherwise 400. Each case takes one
        ' fixed string instead of repeated letters, and the tens and ones below follow the same
        ' pattern.
        If hundreds = 4 Then
            If fiveHundreds = 1 Then
                roman = roman & StringTable.CachedString868()
            Else
                roman = roman & StringTable.CachedString869()
            End If
        Else
            roman = roman & StrDup(fiveHundreds, StringTable.CachedString870()) & StrDup(hundreds, StringTable.CachedString871())
        End If

        If tens = 4 Then
            If fifties = 1 Then
                roman = roman & StringTable.CachedString872()
            Else
                roman = roman & StringTable.CachedString873()
            End If
        Else
            roman = roman & StrDup(fifties, StringTable.CachedString874()) & StrDup(tens, StringTable.CachedString875())
        End If

        If rest = 4 Then
            If fives = 1 Then
                roman = roman & StringTable.CachedString876()
            Else
                roman = roman & StringTable.CachedString877()
            End If
        Else
            roman = roman & StrDup(fives, StringTable.CachedString878()) & StrDup(rest, StringTable.CachedString879())
        End If

        ToRoman = roman
    End Function
End Module
