Public Class AppSettingsTests
    <Fact>
    Public Sub UpdateTitleBarTitlesTheMainWindowWithTheHolderAndExpiry()
        DatabaseModule.UserName = "Holder"
        DatabaseModule.DateFormat = "yyyy-MM-dd"
        DatabaseModule.ExpiryDate = #3/14/2027#
        AppSettings.UpdateTitleBar()
        Assert.Contains("Holder" & StringTable.CachedString817() & "2027-03-14", Global.App.Licensing.My.MyProject.Forms.SalesForm.Text)
    End Sub

    <Fact>
    Public Sub GetSettingValueMatchesKeysWithoutCaseAndGivesZeroForAnUnknownKey()
        DatabaseModule.CompanyName = "Company"
        Assert.Equal("Company", AppSettings.GetSettingValue(UCase(StringTable.CachedString992())))
        Assert.Equal(0, AppSettings.GetSettingValue("no such key"))
    End Sub

    <Fact>
    Public Sub IsDateInRangeIncludesBothBounds()
        AppSettings.StartDate = #1/1/2026#
        DatabaseModule.ExpiryDate = #12/31/2026#
        Assert.True(AppSettings.IsDateInRange(#1/1/2026#))
        Assert.True(AppSettings.IsDateInRange(#12/31/2026#))
    End Sub
End Class
