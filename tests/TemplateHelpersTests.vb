Public Class TemplateHelpersTests
    <Fact>
    Public Sub FormatDatedLabelSplitsTheTemplateAtTheCounterAndGivesTheNextNumber()
        Dim digitFormat As String = Nothing, prefix As String = Nothing, suffix As String = Nothing, result As String = Nothing
        ' A marker in the suffix, after other text, stays in the suffix.
        TemplateHelpers.FormatDatedLabel("Q" & StringTable.GetString303() & "Z" & StringTable.GetString303(), digitFormat, #1/5/2026#, prefix, suffix, 7, result)
        Assert.Equal("Q", prefix)
        Assert.EndsWith("Z" & StringTable.GetString303(), suffix)
        Assert.Equal("Q" & Format(8, digitFormat) & suffix, result)
    End Sub

    <Fact>
    Public Sub FormatDatedLabelWritesTheMonthInRomanNumerals()
        Dim digitFormat As String = Nothing, prefix As String = Nothing
        Dim template As String = "Q" & StringTable.GetString567() & StringTable.GetString303()
        TemplateHelpers.FormatDatedLabel(template, digitFormat, #4/5/2026#, prefix)
        Assert.Equal("Q" & StringTable.CachedString877(), prefix)
        TemplateHelpers.FormatDatedLabel(template, digitFormat, #9/5/2026#, prefix)
        Assert.Equal("Q" & StringTable.CachedString876(), prefix)
        TemplateHelpers.FormatDatedLabel(template, digitFormat, #8/5/2026#, prefix)
        Assert.Equal("Q" & StrDup(1, StringTable.CachedString878()) & StrDup(3, StringTable.CachedString879()), prefix)
    End Sub
End Class
