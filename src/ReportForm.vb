' Drives a report-picking window. On load it fills a grid of reports and two pickable lists
' (products and customers) from queries built out of StringTable fragments. Choosing a report row
' then sets up the option grids, the tab and the date pickers from delimited text stored in that
' row. Typing in the filter boxes re-queries the product or customer list with a filter fragment
' placed between the base query and its closing part, and the select-all boxes tick every listed
' row. Printing reads the ticked rows through the Get_/Build helpers and joins them with the date
' range into the query chosen by the selected report ID, then hands the file path, the loaded
' DataTable and the period text to DatabaseModule.ShowReport. Option Compare Text makes every
' string comparison in this file case-insensitive, including the Select Case on the report ID.
Option Compare Text
Imports App.Strings

Public Class ReportForm
    Friend _reportCode As String
    ''' <summary>
    ''' Written by MainGrid_SelectionChanged from the current row and read by the Select Case in
    ''' PrintButton_Click, so printing uses whichever report row was last selected.
    ''' </summary>
    Friend _selectedReportId As String
    ''' <summary>
    ''' Shared by all four filter text boxes; each handler overwrites it with only its own box's
    ''' text, so the code and name filters never combine and the box typed in last decides the list.
    ''' </summary>
    Private criteria_filter As String
    Private criteria_group As String
    ''' <summary>
    ''' The base query and its closing part (product_option_all, and the customer pair below) are
    ''' kept apart so a filter fragment can be inserted between them; both are set in
    ''' ReportForm_Load.
    ''' </summary>
    Private criteria_product As String
    Private criteria_customer As String
    Private group_product_option As String
    Private product_option_all As String
    Private customer_option_all As String
    Private report_period As String
    Friend _isLoaded As Boolean
    Friend _isFiltering As Boolean
    Friend _isPrinting As Boolean
    Friend _isSearching As Boolean
    Friend _isInitialized As Boolean
#Region "Form Specific"
    Private Sub ReportForm_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' Shown runs after Load, so focus moves to MainGrid once the form is visible and its data
        ' is bound.
        MainGrid.Focus()
    End Sub
    Private Sub ReportForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Turning off AutoGenerateColumns keeps each grid to its designer-defined columns, which
        ' the code reads by name through StringTable, instead of adding one column per field of
        ' the loaded table.
        MainGrid.AutoGenerateColumns = False
        ProductGrid.AutoGenerateColumns = False
        CustomerGrid.AutoGenerateColumns = False
        ' Starts the period on the first day of the current month; when this changes the picker's
        ' value, ValueChanged runs Period, which sets From/To to that whole month.
        PeriodPicker.Value = DateSerial(Today.Year, Today.Month, 1)
        criteria_product = StringTable.GetString298()
        product_option_all = StringTable.GetString299()
        ' The unfiltered list is the base fragment followed directly by its closing part; the
        ' filter handlers rebuild the same query with criteria_filter in between.
        ProductGrid.DataSource = DatabaseModule.LoadTable(criteria_product & product_option_all)
        criteria_customer = StringTable.GetString300()
        customer_option_all = StringTable.GetString301()
        CustomerGrid.DataSource = DatabaseModule.LoadTable(criteria_customer & customer_option_all)
        criteria_group = StringTable.GetString302()
        ' MainGrid is bound last; binding can raise SelectionChanged, which reads the current
        ' row's columns to set up the rest of the form.
        MainGrid.DataSource = DatabaseModule.LoadTable(criteria_group)
    End Sub
    Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Ticking switches from the single month picker to the explicit From/To range, and unticking
    ''' switches back, with From/To on the month shown again.
    ''' </summary>
    Private Sub Period_Selected(ByVal sender As Object, ByVal e As EventArgs) Handles PrintSelectedDateCheckBox.CheckedChanged
        If PrintSelectedDateCheckBox.Checked = True Then
            PeriodPicker.Enabled = False
            FromDatePicker.Enabled = True
            ToDatePicker.Enabled = True
        Else
            PeriodPicker.Enabled = True
            FromDatePicker.Enabled = False
            ToDatePicker.Enabled = False
            ' Unticking calls Period directly, so From/To snap back to the month shown in
            ' PeriodPicker and any custom range is dropped.
            Period(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' DateSerial with day 0 of the following month gives the last day of the picked month: a
    ''' picked February gives the 28th or 29th, and December gives DateSerial(year, 13, 0), which
    ''' rolls into the next year and back to 31 December.
    ''' </summary>
    Private Sub Period(ByVal sender As Object, ByVal e As EventArgs) Handles PeriodPicker.ValueChanged
        FromDatePicker.Value = DateSerial(Me.PeriodPicker.Value.Year, Me.PeriodPicker.Value.Month, 1)
        ToDatePicker.Value = DateSerial(Me.PeriodPicker.Value.Year, Me.PeriodPicker.Value.Month + 1, 0)
    End Sub
    Private Sub OptionGrid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OptionGrid.CellContentClick
        ' Calling EndEdit as soon as content in column index 2 is clicked commits the cell, so its
        ' Value reflects the click right away instead of waiting until the user leaves the cell.
        If e.ColumnIndex = 2 Then
            OptionGrid.EndEdit()
        End If
    End Sub
    Private Sub MainGrid_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MainGrid.SelectionChanged
        Dim report_type_id As Integer
        ' With no rows there is nothing to set up, so every control keeps its previous state.
        If MainGrid.RowCount <> 0 Then
            ' The ID drives the Select Case in PrintButton_Click; the type value is passed
            ' straight to SelectTab as a tab index, so it must be a valid index into ReportTabs.
            _selectedReportId = Me.MainGrid.Item(StringTable.GetString100(), Me.MainGrid.CurrentRow.Index).Value.ToString
            report_type_id = CInt(Me.MainGrid.Item(StringTable.GetString247(), Me.MainGrid.CurrentRow.Index).Value)
            ReportTabs.SelectTab(report_type_id)
            MainGrid.Focus()
            ' Both option grids are emptied before refilling, so the loop index i below addresses
            ' the row that was just added.
            OptionGrid.Rows.Clear()
            Option2Grid.Rows.Clear()
            Dim report_option_All() As String
            Dim report_option_Option() As String
            Dim row() As String
            Dim column() As String
            Dim i As Integer

            ' The options column holds sections split on GetString303, entries split on
            ' GetString304 and fields split on GetString305. Fields 0 and 1 fill the first two
            ' columns and field 2 must convert with CBool, so every entry needs at least three
            ' fields. A column equal to GetString102 after Trim hides both option grids.
            If Trim(Me.MainGrid.Item(StringTable.GetString248(), Me.MainGrid.CurrentRow.Index).Value.ToString) = StringTable.GetString102() Then
                OptionGrid.Visible = False
                Option2Grid.Visible = False
            Else
                report_option_All = Split(Me.MainGrid.Item(StringTable.GetString248(), Me.MainGrid.CurrentRow.Index).Value.ToString, StringTable.GetString303(), , CompareMethod.Text)
                OptionGrid.Visible = True
                report_option_Option = Split(report_option_All(0), StringTable.GetString304(), , CompareMethod.Text)
                If report_option_Option.Length > 0 Then
                    For i = 0 To report_option_Option.Length - 1
                        row = Split(report_option_Option(i), StringTable.GetString305(), , CompareMethod.Text)
                        OptionGrid.Rows.Add()
                        OptionGrid.Item(StringTable.GetString294(), i).Value = row(0)
                        OptionGrid.Item(StringTable.GetString241(), i).Value = row(1)
                        OptionGrid.Item(StringTable.GetString295(), i).Value = CBool(row(2))
                    Next
                End If
                ' Option2Grid is shown and filled only when there are exactly two sections; with
                ' any other count this branch is skipped and Option2Grid keeps the visibility it
                ' already had.
                If report_option_All.Length = 2 Then
                    Option2Grid.Visible = True
                    report_option_Option = Split(report_option_All(1), StringTable.GetString304(), , CompareMethod.Text)
                    If report_option_Option.Length > 0 Then
                        For i = 0 To report_option_Option.Length - 1
                            row = Split(report_option_Option(i), StringTable.GetString305(), , CompareMethod.Text)
                            Option2Grid.Rows.Add()
                            Option2Grid.Item(StringTable.GetString238(), i).Value = row(0)
                            Option2Grid.Item(StringTable.GetString240(), i).Value = row(1)
                            Option2Grid.Item(StringTable.GetString242(), i).Value = CBool(row(2))
                        Next
                    End If
                End If
            End If

            ' Every date control is hidden first and re-shown only as the row's date column asks,
            ' so nothing carries over from the previous report.
            PeriodLabel.Visible = False
            PeriodPicker.Visible = False
            PrintSelectedDateCheckBox.Visible = False
            FromLabel.Visible = False
            ToLabel.Visible = False
            FromDatePicker.Visible = False
            ToDatePicker.Visible = False
            If Me.MainGrid.Item(StringTable.GetString250(), Me.MainGrid.CurrentRow.Index).Value.ToString <> StringTable.GetString102() Then
                PeriodLabel.Visible = True
                PeriodPicker.Visible = True
                ' The date column splits on GetString306 into the PeriodPicker format (field 0), a
                ' flag compared with GetString307 (field 1) and the From/To format (field 2).
                ' Field 1 must exist whenever the column differs from GetString102, while field 2
                ' is read only when the flag matches.
                column = Split(Me.MainGrid.Item(StringTable.GetString250(), Me.MainGrid.CurrentRow.Index).Value.ToString, StringTable.GetString306(), , CompareMethod.Text)
                PeriodPicker.CustomFormat = column(0)
                If column(1) = StringTable.GetString307() Then
                    PrintSelectedDateCheckBox.Visible = True
                    FromLabel.Visible = True
                    ToLabel.Visible = True
                    FromDatePicker.Visible = True
                    ToDatePicker.Visible = True
                    FromDatePicker.CustomFormat = column(2)
                    ToDatePicker.CustomFormat = column(2)
                Else
                    ' When the range controls stay hidden, unticking the box raises CheckedChanged
                    ' only if it was ticked; Period_Selected then resets From/To to the
                    ' PeriodPicker month that printing will use.
                    PrintSelectedDateCheckBox.Checked = False
                End If
            End If
        End If
    End Sub
#End Region
#Region "Filter"
    Private Sub ProductCodeTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ProductCodeTextBox.TextChanged
        ' Doubling each apostrophe keeps typed text from ending the quoted literal early.
        ' GetString309 is then replaced by GetString310, and the text is wrapped between this
        ' column's prefix and GetString311. Every keystroke re-runs the product query.
        criteria_filter = StringTable.GetString308() & Replace(Replace(Trim(Me.ProductCodeTextBox.Text), "'", "''"), StringTable.GetString309(), StringTable.GetString310(), , , CompareMethod.Text) & StringTable.GetString311()
        ProductGrid.DataSource = DatabaseModule.LoadTable(criteria_product & criteria_filter & product_option_all)
    End Sub
    Private Sub ProductNameTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ProductNameTextBox.TextChanged
        ' Same construction as the code filter with the name prefix; because it replaces
        ' criteria_filter, a code filter typed earlier no longer applies.
        criteria_filter = StringTable.GetString312() & Replace(Replace(Trim(Me.ProductNameTextBox.Text), "'", "''"), StringTable.GetString309(), StringTable.GetString310(), , , CompareMethod.Text) & StringTable.GetString311()
        ProductGrid.DataSource = DatabaseModule.LoadTable(criteria_product & criteria_filter & product_option_all)
    End Sub
    Private Sub CustomerNameTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CustomerNameTextBox.TextChanged
        ' Customer counterpart of the product filters: it rebinds CustomerGrid and drops any
        ' customer code filter typed earlier.
        criteria_filter = StringTable.GetString313() & Replace(Replace(Trim(Me.CustomerNameTextBox.Text), "'", "''"), StringTable.GetString309(), StringTable.GetString310(), , , CompareMethod.Text) & StringTable.GetString311()
        CustomerGrid.DataSource = DatabaseModule.LoadTable(criteria_customer & criteria_filter & customer_option_all)
    End Sub
    Private Sub CustomerCodeTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CustomerCodeTextBox.TextChanged
        ' Replaces the shared criteria_filter with a customer-code condition, so a name typed
        ' earlier stops filtering the list.
        criteria_filter = StringTable.GetString314() & Replace(Replace(Trim(Me.CustomerCodeTextBox.Text), "'", "''"), StringTable.GetString309(), StringTable.GetString310(), , , CompareMethod.Text) & StringTable.GetString311()
        CustomerGrid.DataSource = DatabaseModule.LoadTable(criteria_customer & criteria_filter & customer_option_all)
    End Sub
    Private Sub SelectProductCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SelectProductCheckBox.CheckedChanged
        Dim product_option_index As Integer
        ' Writes the box's state into the selection cell of every row currently listed, so rows
        ' hidden by a filter are not touched.
        For product_option_index = 0 To (ProductGrid.RowCount - 1)
            ProductGrid(StringTable.GetString263(), product_option_index).Value = Me.SelectProductCheckBox.Checked
        Next
    End Sub
    Private Sub Filter_Option_Change(sender As Object, e As EventArgs) Handles SelectCustomerCheckBox.CheckedChanged
        Dim customer_option_index As Integer
        ' Customer counterpart of SelectProductCheckBox_CheckedChanged, writing the GetString276
        ' column of every listed row.
        For customer_option_index = 0 To (CustomerGrid.RowCount - 1)
            CustomerGrid(StringTable.GetString276(), customer_option_index).Value = Me.SelectCustomerCheckBox.Checked
        Next
    End Sub
#End Region
#Region "Choose what show"
    ''' <summary>
    ''' Returns the product fragment for ticked rows, or the GetString102 value when none is ticked.
    ''' EndEdit first commits a tick still being edited. Column GetString258 values are joined with
    ''' GetString315 before the first and GetString316 between the rest, then wrapped in
    ''' GetString317 and GetString318. For example, ticks on rows holding A and C give 317, 315, A,
    ''' 316, C, 318 concatenated.
    ''' </summary>
    Private Function Get_Product_option() As String
        Dim result As String
        Dim our_option As String = StringTable.GetString102()

        Me.ProductGrid.EndEdit()
        Dim option_index As Integer
        For option_index = 0 To (ProductGrid.Rows.Count - 1)
            If CBool(ProductGrid(StringTable.GetString263(), option_index).Value) = True Then
                If our_option = StringTable.GetString102() Then
                    our_option = StringTable.GetString315() & ProductGrid(StringTable.GetString258(), option_index).Value.ToString
                Else
                    our_option = our_option & StringTable.GetString316() & ProductGrid(StringTable.GetString258(), option_index).Value.ToString
                End If
            End If
        Next
        If our_option <> StringTable.GetString102() Then
            result = StringTable.GetString317() & our_option & StringTable.GetString318()
        Else
            result = StringTable.GetString102()
        End If
        Return result
    End Function
    ''' <summary>
    ''' Mirrors Get_Product_option over CustomerGrid, taking values from column GetString271 and
    ''' joining them with GetString319 and GetString320, but using the same
    ''' GetString317/GetString318 wrapper.
    ''' </summary>
    Private Function Get_Customer_Option() As String
        Dim result As String
        Dim our_option As String = StringTable.GetString102()

        Me.CustomerGrid.EndEdit()
        Dim option_index As Integer
        For option_index = 0 To (CustomerGrid.Rows.Count - 1)
            If CBool(CustomerGrid(StringTable.GetString276(), option_index).Value) = True Then
                If our_option = StringTable.GetString102() Then
                    our_option = StringTable.GetString319() & CustomerGrid(StringTable.GetString271(), option_index).Value.ToString
                Else
                    our_option = our_option & StringTable.GetString320() & CustomerGrid(StringTable.GetString271(), option_index).Value.ToString
                End If
            End If
        Next
        If our_option <> StringTable.GetString102() Then
            result = StringTable.GetString317() & our_option & StringTable.GetString318()
        Else
            result = StringTable.GetString102()
        End If
        Return result
    End Function
    ''' <summary>
    ''' Each ticked OptionGrid row adds GetString322, its column GetString241 value and
    ''' GetString318. Every entry after the first is preceded by GetString321, and the whole list is
    ''' enclosed in GetString322 and GetString323. The first branch of the inner If leaves
    ''' our_option as it was, so the first entry gets no separator. With no ticked row the result is
    ''' the GetString102 value unchanged.
    ''' </summary>
    Public Function BuildOptionCriteria() As String
        Dim result As String
        Dim our_option As String = StringTable.GetString102()

        Me.OptionGrid.EndEdit()
        Dim option_index As Integer
        For option_index = 0 To (OptionGrid.Rows.Count - 1)
            If CBool(OptionGrid(StringTable.GetString295(), option_index).Value) = True Then
                If our_option = StringTable.GetString102() Then
                    our_option = StringTable.GetString102()
                Else
                    our_option &= StringTable.GetString321()
                End If
                our_option = our_option & StringTable.GetString322() & OptionGrid(StringTable.GetString241(), option_index).Value.ToString & StringTable.GetString318()
            End If
        Next
        If our_option <> StringTable.GetString102() Then
            our_option = StringTable.GetString322() & our_option & StringTable.GetString323()
        End If
        result = our_option
        Return result
    End Function
    ''' <summary>
    ''' Same construction as BuildOptionCriteria over Option2Grid, reading the tick from column
    ''' GetString242 and the value from GetString240.
    ''' </summary>
    Public Function BuildOption2Criteria() As String
        Dim result As String
        Dim our_option As String = StringTable.GetString102()

        Me.Option2Grid.EndEdit()
        Dim option_index As Integer
        For option_index = 0 To (Option2Grid.Rows.Count - 1)
            If CBool(Option2Grid(StringTable.GetString242(), option_index).Value) = True Then
                If our_option = StringTable.GetString102() Then
                    our_option = StringTable.GetString102()
                Else
                    our_option &= StringTable.GetString321()
                End If
                our_option = our_option & StringTable.GetString322() & Option2Grid(StringTable.GetString240(), option_index).Value.ToString & StringTable.GetString318()
            End If
        Next
        If our_option <> StringTable.GetString102() Then
            our_option = StringTable.GetString322() & our_option & StringTable.GetString323()
        End If
        result = our_option
        Return result
    End Function
    ''' <summary>
    ''' Appends GetString324 to each part that differs from GetString102, so more of the query can
    ''' follow it; when neither grid has ticks, the result is just the two GetString102 values
    ''' joined.
    ''' </summary>
    Private Function Get_All_Option() As String
        Dim first_option As String = BuildOptionCriteria()
        If first_option <> StringTable.GetString102() Then
            first_option &= StringTable.GetString324()
        End If
        Dim second_option As String = BuildOption2Criteria()
        If second_option <> StringTable.GetString102() Then
            second_option &= StringTable.GetString324()
        End If
        Return first_option & second_option
    End Function
#End Region
#Region "Print"
    ''' <summary>
    ''' Builds and shows the report for MainGrid's current row. It reads CurrentRow.Index, so a
    ''' current row must exist, and it relies on _selectedReportId having been set for that row by
    ''' MainGrid_SelectionChanged.
    ''' </summary>
    Private Sub PrintButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintButton.Click
        Dim start_date As String, end_date As String
        Dim report_file As String = StringTable.GetString102()
        Dim report_query As String = StringTable.GetString102()
        Dim option_criteria As String
        Dim report_data As DataTable = New DataTable()
        ' Both bounds use the GetString326 format but different closing fragments (GetString327
        ' and GetString328), so the query can treat the start and the end of the range
        ' differently.
        start_date = StringTable.GetString325() & Format(Me.FromDatePicker.Value, StringTable.GetString326()) & StringTable.GetString327()
        end_date = StringTable.GetString325() & Format(Me.ToDatePicker.Value, StringTable.GetString326()) & StringTable.GetString328()
        ' ReportName and ReportPeriod are set on DatabaseModule before any query runs; several
        ' cases below overwrite ReportPeriod with their own text.
        DatabaseModule.ReportName = Me.MainGrid.Item(StringTable.GetString104(), Me.MainGrid.CurrentRow.Index).Value.ToString
        DatabaseModule.ReportPeriod = Format(Me.FromDatePicker.Value, DatabaseModule.DateFormat) & StringTable.GetString329() & Format(Me.ToDatePicker.Value, DatabaseModule.DateFormat)
        Dim customer_option As String, date_option As String, report_folder As String
        ' A true value in the row's GetString106 column selects the GetString330 folder under the
        ' startup path, otherwise GetString331; each report_file below is this folder plus a file
        ' name.
        If CBool(Me.MainGrid.Item(StringTable.GetString106(), Me.MainGrid.CurrentRow.Index).Value) Then
            report_folder = Application.StartupPath & StringTable.GetString330()
        Else
            report_folder = Application.StartupPath & StringTable.GetString331()
        End If
        Me.OptionGrid.EndEdit()
        ' Under Option Compare Text these matches ignore letter case. If no Case matches,
        ' report_query and report_file keep their initial GetString102 values, so no query runs
        ' and ShowReport gets the new, empty DataTable.
        Select Case _selectedReportId
            Case StringTable.GetString307()
                ' Option-grid reports place the combined option criteria before the date range and
                ' the customer fragment after the end date.
                option_criteria = Get_All_Option()
                report_query = StringTable.GetString332() & option_criteria & StringTable.GetString333() & start_date & StringTable.GetString334() & end_date & Get_Customer_Option() & StringTable.GetString335()
                report_file = report_folder & StringTable.GetString336()
            Case StringTable.GetString337()
                option_criteria = Get_All_Option()
                report_query = StringTable.GetString338() & option_criteria & StringTable.GetString333() & start_date & StringTable.GetString334() & end_date & Get_Customer_Option() & StringTable.GetString339()
                report_file = report_folder & StringTable.GetString340()
            Case StringTable.GetString341()
                ' Product reports use no option-grid criteria; only the ticked products narrow the
                ' date range.
                report_query = StringTable.GetString342() & start_date & StringTable.GetString334() & end_date & Get_Product_option() & StringTable.GetString343()
                report_file = report_folder & StringTable.GetString344()
            Case StringTable.GetString345()
                report_query = StringTable.GetString346() & start_date & StringTable.GetString334() & end_date & Get_Product_option() & StringTable.GetString347()
                ' Shares report file GetString348 with the next case, which runs a different query
                ' with no product or customer fragment.
                report_file = report_folder & StringTable.GetString348()
            Case StringTable.GetString349()
                report_query = StringTable.GetString350() & start_date & StringTable.GetString334() & end_date & StringTable.GetString351()
                report_file = report_folder & StringTable.GetString348()
            Case StringTable.GetString352()
                option_criteria = Get_All_Option()
                report_query = StringTable.GetString353() & option_criteria & StringTable.GetString333() & start_date & StringTable.GetString334() & end_date & Get_Customer_Option() & StringTable.GetString354()
                report_file = report_folder & StringTable.GetString355()
            Case StringTable.GetString356()
                option_criteria = Get_All_Option()
                report_query = StringTable.GetString357() & option_criteria & StringTable.GetString333() & start_date & StringTable.GetString334() & end_date & Get_Customer_Option() & StringTable.GetString358()
                report_file = report_folder & StringTable.GetString359()
            Case StringTable.GetString360()
                ' This case joins the dates with GetString362 instead of GetString334 and adds
                ' both the product and the customer fragments.
                report_query = StringTable.GetString361() & start_date & StringTable.GetString362() & end_date & Get_Product_option() & Get_Customer_Option() & StringTable.GetString363()
                report_file = report_folder & StringTable.GetString364()
            Case StringTable.GetString365()
                report_query = StringTable.GetString366() & start_date & StringTable.GetString334() & end_date & Get_Product_option() & Get_Customer_Option() & StringTable.GetString367()
                report_file = report_folder & StringTable.GetString368()
            Case StringTable.GetString369()
                ' These two cases replace ReportPeriod with text built from the To date alone,
                ' and filter on that date rather than the picked range.
                DatabaseModule.ReportPeriod = StringTable.GetString370() & Format(Me.ToDatePicker.Value, StringTable.GetString371())
                option_criteria = Get_All_Option()
                customer_option = Get_Customer_Option()
                date_option = StringTable.GetString372() & Format(Me.ToDatePicker.Value, StringTable.GetString326()) & StringTable.GetString373()
                ' date_option comes from the To date alone and appears six times; the From date
                ' plays no part in this query, and the next case builds the identical query and
                ' differs only in its report file.
                report_query = StringTable.GetString374() & date_option & StringTable.GetString375() & date_option & StringTable.GetString376() & date_option & StringTable.GetString377() & date_option & StringTable.GetString378() & date_option & StringTable.GetString379() & date_option & StringTable.GetString380() & option_criteria & StringTable.GetString381() & customer_option & StringTable.GetString382()
                report_file = report_folder & StringTable.GetString383()
            Case StringTable.GetString384()
                DatabaseModule.ReportPeriod = StringTable.GetString370() & Format(Me.ToDatePicker.Value, StringTable.GetString371())
                option_criteria = Get_All_Option()
                customer_option = Get_Customer_Option()
                date_option = StringTable.GetString372() & Format(Me.ToDatePicker.Value, StringTable.GetString326()) & StringTable.GetString373()
                report_query = StringTable.GetString374() & date_option & StringTable.GetString375() & date_option & StringTable.GetString376() & date_option & StringTable.GetString377() & date_option & StringTable.GetString378() & date_option & StringTable.GetString379() & date_option & StringTable.GetString380() & option_criteria & StringTable.GetString381() & customer_option & StringTable.GetString382()
                report_file = report_folder & StringTable.GetString385()
            Case StringTable.GetString386()
                option_criteria = Get_All_Option()
                DatabaseModule.ReportPeriod = StringTable.GetString387() & Format(Me.FromDatePicker.Value, StringTable.GetString72())
                date_option = StringTable.GetString388()
                ' date_option is a fixed fragment, not a picked date, and the year comes from
                ' PeriodPicker. A ticked custom range therefore changes only the ReportPeriod
                ' text, which is taken from the From date.
                report_query = StringTable.GetString389() & date_option & StringTable.GetString390() & option_criteria & StringTable.GetString391() & CStr(Me.PeriodPicker.Value.Year) & StringTable.GetString392() & date_option & StringTable.GetString393()
                report_file = report_folder & StringTable.GetString394()
            Case StringTable.GetString395()
                option_criteria = Get_All_Option()
                DatabaseModule.ReportPeriod = StringTable.GetString387() & Format(Me.FromDatePicker.Value, StringTable.GetString72())
                customer_option = Get_Customer_Option()
                date_option = StringTable.GetString396()
                ' Like the previous case, but with date_option repeated twelve times and the
                ' customer fragment placed after the PeriodPicker year.
                report_query = StringTable.GetString397() & date_option & StringTable.GetString398() & date_option & StringTable.GetString399() & date_option & StringTable.GetString400() & date_option & StringTable.GetString401() & date_option & StringTable.GetString402() & date_option & StringTable.GetString403() & date_option & StringTable.GetString404() & date_option & StringTable.GetString405() & date_option & StringTable.GetString406() & date_option & StringTable.GetString407() & date_option & StringTable.GetString408() & date_option & StringTable.GetString409() & option_criteria & StringTable.GetString410() & CStr(Me.PeriodPicker.Value.Year) & customer_option & StringTable.GetString411()
                report_file = report_folder & StringTable.GetString412()
        End Select
        ' The query runs only when a case has set it; ShowReport is called either way with the
        ' chosen file, the GetString102 value as its second argument and the table.
        If report_query <> StringTable.GetString102() Then
            report_data = DatabaseModule.LoadTable(report_query)
        End If
        DatabaseModule.ShowReport(report_file, StringTable.GetString102(), report_data)
    End Sub
#End Region
End Class
