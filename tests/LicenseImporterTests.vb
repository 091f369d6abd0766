<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LicenseImporterTests
    <Fact>
    Public Sub ParseLicenseDataTakesTheHolderTheUserLimitAndExpiresTheDayBeforeTheLicensedMonthsEnd()
        Dim fields As String() = {"Holder", "Company", "No-1", "Type", "Customer", Global.App.Licensing.My.MyProject.Application.Info.ProductName,
                                  "3", Join({"2026", "3", "15"}, StringTable.GetString1469()), "12"}
        Assert.True(LicenseImporter.ParseLicenseData(Join(fields, StringTable.GetString305())))
        Assert.Equal("Holder", DatabaseModule.UserName)
        Assert.Equal("Customer", DatabaseModule.CustomerName)
        Assert.Equal(CByte(3), DatabaseModule.UserLimit)
        Assert.Equal(#3/15/2026#, DatabaseModule.ReleaseDate)
        Assert.Equal(#3/14/2027#, DatabaseModule.ExpiryDate)
    End Sub
End Class
