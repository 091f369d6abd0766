Public Class ReportFormTests
    <Fact>
    Public Sub UntickingTheDateRangeReturnsFromAndToToTheMonthShown()
        Dim form As New ReportForm
        form.PeriodPicker.Value = #3/10/2026#
        Assert.Equal(#3/1/2026#, form.FromDatePicker.Value)
        Assert.Equal(#3/31/2026#, form.ToDatePicker.Value)
        form.PrintSelectedDateCheckBox.Checked = True
        form.FromDatePicker.Value = #1/1/2026#
        form.PrintSelectedDateCheckBox.Checked = False
        Assert.Equal(#3/1/2026#, form.FromDatePicker.Value)
    End Sub
End Class
