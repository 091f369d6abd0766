' Loads company-wide settings from the first row of one table into this module's public fields and
' into DatabaseModule's shared fields, and the other routines here then read that shared state.
' Get_Company_Details must run first, because until then the dates hold Date.MinValue and the text
' fields hold Nothing. Option Compare Text makes every string comparison in the module ignore
' case, including the Select Case keys and the customer sentinel check. The lookup helpers fetch
' one customer or product row by key and return its values through ByRef parameters or a return
' value.
Option Compare Text
Imports App.Strings

Module AppSettings
    Public TaxId As String
    Public VatFormat As String
    Public DefaultVat As Decimal
    Public SaleDueDay As Byte
    Public BusinessDescription As String
    Public SaleNote As String
    Public AutosaveSalePrice As Boolean
    Public SalePriceTaxIncluded As Boolean
    Public MinimalSearchingDate As Date
    Public StartDate As Date
    Public DiscountFormat As String
    Public UseDiscountPercent As Boolean
    Public SettingsKey As String = StringTable.CachedString965()

    ''' <summary>
    ''' The page size comes from the config file before the table is queried, so CInt fails on a
    ''' non-numeric config value even if the table is fine. Only row 0 is read. If the table is
    ''' empty, PageSize still changes but every other field keeps its earlier value.
    ''' </summary>
    Sub Get_Company_Details()
        DatabaseModule.PageSize = CInt(ConfigFile.ReadValue(StringTable.CachedString966()))
        Dim dt As DataTable = DatabaseModule.LoadTable(StringTable.CachedString967())
        If dt.Rows.Count > 0 Then
            DatabaseModule.CustomerName = dt.Rows(0)(StringTable.CachedString968()).ToString
            DatabaseModule.UserName = dt.Rows(0)(StringTable.CachedString969()).ToString
            DatabaseModule.CompanyName = dt.Rows(0)(StringTable.CachedString970()).ToString
            TaxId = dt.Rows(0)(StringTable.CachedString971()).ToString
            DatabaseModule.ReleaseDate = CDate(dt.Rows(0)(StringTable.GetString87()))
            DatabaseModule.LicenseKey = dt.Rows(0)(StringTable.CachedString972()).ToString
            ' This must follow the ReleaseDate read above. On a first run it replaces the UserName
            ' just loaded and sets ExpiryDate ten days later, so a ReleaseDate of 1 March gives 11
            ' March.
            If DatabaseModule.IsFirstRun Then
                DatabaseModule.UserName = StringTable.CachedString973()
                DatabaseModule.ExpiryDate = DatabaseModule.ReleaseDate.AddDays(10)
                DatabaseModule.IsUpdatePending = True
            End If
            BusinessDescription = dt.Rows(0)(StringTable.CachedString974()).ToString
            SaleNote = dt.Rows(0)(StringTable.CachedString975()).ToString
            DatabaseModule.CurrencyCode = dt.Rows(0)(StringTable.CachedString976()).ToString
            DatabaseModule.CurrencyName = dt.Rows(0)(StringTable.CachedString977()).ToString
            DatabaseModule.CurrencyFormat = dt.Rows(0)(StringTable.CachedString978()).ToString
            DatabaseModule.QuantityFormat = dt.Rows(0)(StringTable.CachedString979()).ToString
            DatabaseModule.DateFormat = dt.Rows(0)(StringTable.CachedString980()).ToString
            VatFormat = dt.Rows(0)(StringTable.CachedString981()).ToString
            ' CDec, CBool, CByte and CDate throw on DBNull or unconvertible values. CByte also
            ' throws when SaleDueDay exceeds 255.
            DefaultVat = CDec(dt.Rows(0)(StringTable.CachedString982()))
            DiscountFormat = dt.Rows(0)(StringTable.CachedString983()).ToString
            UseDiscountPercent = CBool(dt.Rows(0)(StringTable.CachedString984()))
            SalePriceTaxIncluded = CBool(dt.Rows(0)(StringTable.CachedString985()))
            SaleDueDay = CByte(dt.Rows(0)(StringTable.CachedString986()))
            StartDate = CDate(dt.Rows(0)(StringTable.CachedString987()))
            MinimalSearchingDate = CDate(dt.Rows(0)(StringTable.CachedString988()))
            AutosaveSalePrice = CBool(dt.Rows(0)(StringTable.CachedString989()))
        End If
    End Sub

    ''' <summary>
    ''' The title is built by plain concatenation. ExpiryDate is shown through
    ''' DatabaseModule.DateFormat, so a blank format falls back to Format's default date rendering.
    ''' </summary>
    Sub UpdateTitleBar()
        ' Run this only after Get_Company_Details, because it reads UserName and ExpiryDate.
        My.Forms.SalesForm.Text = Application.ProductName + DatabaseModule.VersionTag + StringTable.CachedString816() + DatabaseModule.UserName + StringTable.CachedString817() + Format(DatabaseModule.ExpiryDate, DatabaseModule.DateFormat) + StringTable.GetString318()
    End Sub

    ''' <summary>
    ''' secondLabel is filled from the first column looked up and firstLabel from the second. Both
    ''' use DateFormat plus a fixed suffix. If the grid has no current row, CurrentRow is Nothing
    ''' and the index access throws.
    ''' </summary>
    Sub UpdateLabels(grid As DataGridView, firstLabel As ToolStripLabel, secondLabel As ToolStripLabel)
        secondLabel.Text = Format(grid(StringTable.GetString701(), grid.CurrentRow.Index).Value, DatabaseModule.DateFormat + StringTable.GetString169())
        firstLabel.Text = Format(grid(StringTable.GetString143(), grid.CurrentRow.Index).Value, DatabaseModule.DateFormat + StringTable.GetString169())
    End Sub

    Function IsDateInRange(value As Date) As Boolean
        Dim result As Boolean
        ' Both bounds are inclusive, but the comparison includes time of day. With ExpiryDate at
        ' 31 Dec 00:00, a value of 31 Dec 10:00 is later and is rejected. Or evaluates both sides,
        ' which only costs an extra comparison here.
        If value < StartDate Or value > DatabaseModule.ExpiryDate Then
            MsgBox(StringTable.CachedString990() + Format(StartDate, DatabaseModule.DateFormat) + StringTable.CachedString991() + Format(DatabaseModule.ExpiryDate, DatabaseModule.DateFormat) + StringTable.GetString553(), vbInformation, StringTable.GetString90())
            result = False
        Else
            result = True
        End If
        Return result
    End Function

    ''' <summary>
    ''' A key maps to the current in-memory value, so results reflect the last Get_Company_Details
    ''' call rather than the table. Several keys are the same strings used as column names in
    ''' Get_Company_Details. A key that matches no Case returns a boxed Integer 0, not Nothing.
    ''' numberText is only read by the two number-spelling keys.
    ''' </summary>
    Public Function GetSettingValue(_id As String, Optional numberText As String = "") As Object
        Dim _Value As Object = 0
        Select Case _id
            Case StringTable.CachedString992()
                _Value = DatabaseModule.CompanyName
            Case StringTable.CachedString974()
                _Value = BusinessDescription
            Case StringTable.CachedString993()
                _Value = DatabaseModule.LicenseNumber
            Case StringTable.CachedString994()
                _Value = DatabaseModule.UserName
            Case StringTable.CachedString976()
                _Value = DatabaseModule.CurrencyCode
            Case StringTable.CachedString977()
                _Value = DatabaseModule.CurrencyName
            Case StringTable.CachedString978()
                _Value = DatabaseModule.CurrencyFormat
            Case StringTable.CachedString983()
                _Value = DiscountFormat
            Case StringTable.CachedString980()
                _Value = DatabaseModule.DateFormat
            Case StringTable.CachedString971()
                _Value = TaxId
            Case StringTable.CachedString975()
                _Value = SaleNote
            Case StringTable.CachedString979()
                _Value = DatabaseModule.QuantityFormat
            Case StringTable.CachedString981()
                _Value = VatFormat
            Case StringTable.GetString580()
                ' Evaluated on each call, so two calls return different timestamps.
                _Value = Now
            Case StringTable.GetString250()
                _Value = DatabaseModule.ReportPeriod
            Case StringTable.CachedString995()
                _Value = DatabaseModule.ReportName
            Case StringTable.CachedString996()
                _Value = AlternateNumberSpeller.SpellNumberText(numberText)
            Case StringTable.CachedString997()
                _Value = NumberSpeller.SpellNumberText(numberText)
        End Select
        Return _Value
    End Function

    ''' <summary>
    ''' The outputs are only assigned when a row is found. On the sentinel id or a missing customer
    ''' the caller keeps whatever values it passed in. The address is trimmed, and the other fields
    ''' are not.
    ''' </summary>
    Public Sub LoadCustomerDueDay(ByVal customerId As String, Optional ByRef customerName As String = "", Optional ByRef address As String = "", Optional ByRef contact As String = "", Optional ByRef dueDay As Decimal = 0)
        ' Because of Option Compare Text, this sentinel test matches regardless of letter case.
        If customerId = StringTable.GetString50() Then Exit Sub
        ' Doubling single quotes keeps the value inside one quoted SQL literal, so O'Neil becomes
        ' O''Neil.
        Dim dt As DataTable = DatabaseModule.LoadTable(StringTable.CachedString998() + Replace(customerId, "'", "''") + StringTable.GetString309())
        If dt.Rows.Count > 0 Then
            customerName = dt.Rows(0)(StringTable.GetString272()).ToString
            address = Trim(dt.Rows(0)(StringTable.CachedString999()).ToString)
            contact = dt.Rows(0)(StringTable.GetString9()).ToString
            dueDay = CDec(dt.Rows(0)(StringTable.CachedString1000()))
        End If
    End Sub

    ''' <summary>
    ''' Unlike LoadCustomerDueDay, there is no sentinel check, so every id is queried. When no row
    ''' is found, all ByRef outputs keep their incoming values. CDec on the three price columns
    ''' throws on DBNull.
    ''' </summary>
    Public Sub LoadSaleDetails(ByVal productId As String, Optional ByRef productCode As String = "", Optional ByRef productName As String = "", Optional ByRef unitName As String = "", Optional ByRef salePrice As Decimal = 0, Optional ByRef discount As Decimal = 0, Optional ByRef discountPrice As Decimal = 0)
        Dim dt As DataTable = DatabaseModule.LoadTable(StringTable.CachedString1001() + Replace(productId, "'", "''") + StringTable.GetString309())
        If dt.Rows.Count > 0 Then
            ' The product id is passed ByVal, so this assignment never reaches the caller.
            productId = dt.Rows(0)(StringTable.GetString258()).ToString
            productCode = dt.Rows(0)(StringTable.GetString259()).ToString
            productName = dt.Rows(0)(StringTable.GetString261()).ToString
            unitName = dt.Rows(0)(StringTable.CachedString1002()).ToString
            salePrice = CDec(dt.Rows(0)(StringTable.CachedString1003()))
            discount = CDec(dt.Rows(0)(StringTable.CachedString1004()))
            discountPrice = CDec(dt.Rows(0)(StringTable.CachedString1005()))
        End If
    End Sub

    ''' <summary>
    ''' Returns the id from the first matching row. If no row matches, it returns the fixed default
    ''' string assigned first and also shows a message, so callers must compare the result against
    ''' that default to detect a miss. The message shows the code exactly as given, without the
    ''' quote doubling used in the query.
    ''' </summary>
    Public Function ReadSingleValue(productCode As String) As String
        Dim productId As String = StringTable.GetString102()
        Dim dt As DataTable = DatabaseModule.LoadTable(StringTable.CachedString1006() + Replace(productCode, "'", "''") + StringTable.GetString309())
        If dt.Rows.Count > 0 Then
            productId = dt.Rows(0)(StringTable.GetString258()).ToString
        Else
            MsgBox(StringTable.CachedString1007() + productCode + StringTable.CachedString1008(), vbInformation, StringTable.GetString90())
        End If
        Return productId
    End Function
End Module
