' Turns decrypted license text into the shared license globals of DatabaseModule and stores newly
' imported licenses in the database. ParseLicenseData splits the text on one separator, checks the
' product field, then fills the user, company, limit and date values. ImportLicenseStream decrypts
' a stream, hands the text to ParseLicenseData and, on success, writes the encrypted bytes and
' selected fields into the settings row.
Option Compare Text

Imports App.Strings

Friend Module LicenseImporter
    Public Function ParseLicenseData(ByVal licenseText As String) As Boolean
        LicenseFields = Split(licenseText, StringTable.GetString305)
        ' Field 5 must equal the product name, compared case-insensitively under Option Compare
        ' Text. A match requires at least nine fields.
        If LicenseFields(5) = My.Application.Info.ProductName Then
            UserName = LicenseFields(0)
            CompanyName = LicenseFields(1)
            LicenseNumber = LicenseFields(2)
            LicenseType = LicenseFields(3)
            CustomerName = LicenseFields(4)
            ' Field 6 is converted to Byte, so the user limit must lie between 0 and 255.
            UserLimit = LicenseFields(6)
            Dim dateParts() As String = Split(LicenseFields(7), StringTable.GetString1469)
            ' Field 7 holds year, month and day in that order. The expiry is the start date plus
            ' the months in field 8, minus one day, so 12 months ends the day before the same date
            ' a year later.
            ReleaseDate = DateSerial(CInt(dateParts(0)), CInt(dateParts(1)), CInt(dateParts(2)))
            ExpiryDate = ReleaseDate.AddMonths(CInt(LicenseFields(8))).AddDays(-1)
            Return True
        Else
            MsgBox(StringTable.GetString1470 & My.Application.Info.AssemblyName & StringTable.GetString553, MsgBoxStyle.Information, StringTable.GetString90)
            Return False
        End If
    End Function

    Public Function ImportLicenseStream(ByVal stream As System.IO.MemoryStream) As Boolean
        stream.Position = 0
        Dim licenseText As String = TextDecryptor.Decrypt(stream)
        stream.Close()
        stream.Dispose()
        If licenseText <> StringTable.GetString102 Then
            If ParseLicenseData(licenseText) Then
                Dim fields() As String = Split(licenseText, StringTable.GetString305)
                DatabaseModule.ReloadSchema()
                Dim dt As DataTable = DatabaseModule.LoadTable(StringTable.GetString1471)
                Dim dr As DataRow = dt.Rows(0)
                dr.Item(StringTable.CachedString969) = fields(0)
                dr.Item(StringTable.CachedString970) = fields(1)
                ' ToArray still works on the closed stream. The encrypted bytes are stored, and
                ' Initialize later decrypts that same format.
                dr.Item(StringTable.GetString1464) = stream.ToArray
                dr.Item(StringTable.CachedString968) = fields(4)
                DatabaseModule.SaveTable(dt)
                AppSettings.UpdateTitleBar()
                MsgBox(StringTable.GetString1472 & DatabaseModule.UserName & StringTable.GetString1473 & System.Windows.Forms.Application.ProductName & StringTable.CachedString991 & Format(DatabaseModule.ExpiryDate, StringTable.GetString371) & StringTable.GetString553, MsgBoxStyle.Information, StringTable.GetString90)
                ' Clears the pending-update flag only after the row is saved.
                IsUpdatePending = False
                Return True
            End If
        End If
        Return False
    End Function
End Module
