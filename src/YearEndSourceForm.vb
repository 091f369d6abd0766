Imports App.Strings

Public Class YearEndSourceForm
    Private _SourceQuery As String
    Private _SourceSlctDT As DataTable
    Private SourceYear As Integer
    Private YearNum As String

    ''' <summary>	
    ''' تحميل الاستمارة	
    ''' Form Load	
    ''' </summary>	

    Private Sub YearEndSourceForm_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        Me.Text = Application.ProductName & StringTable.GetString85()

        _SourceQuery = StringTable.GetString86()

        _SourceSlctDT = DatabaseModule.LoadTable(_SourceQuery)
        ' Needs at least one row; the year of its first row becomes SourceYear.
        SourceYear = CDate(_SourceSlctDT.Rows(0).Item(StringTable.GetString87())).Year
        ' With SourceYear Y, the earliest selectable date is 1 January of Y - 1.
        DatePicker.MinDate = DateSerial(SourceYear - 1, 1, 1)
        ' Must follow MinDate, since DateTimePicker rejects a Value earlier than MinDate.
        DatePicker.Value = DateSerial(Today.Year - 1, 1, 1)

    End Sub

    Private Function GetListExceptUpdated() As Boolean
        YearNum = DatePicker.Value.Year.ToString

        _SourceQuery = StringTable.GetString88() & YearNum

        SourceGrid.DataSource = DatabaseModule.LoadTable(_SourceQuery)
        Dim IsNoExcept As Boolean
        ' Any row means that year's table still holds records, so nothing is dropped.
        If SourceGrid.Rows.Count > 0 Then
            MsgBox(StringTable.GetString89(), MsgBoxStyle.Information, StringTable.GetString90())
            IsNoExcept = False
        Else
            IsNoExcept = True
        End If

        Return IsNoExcept

    End Function

    ''' <summary>
    ''' حذف عدد من السنوات الماضية طبقا لاختيار المستخدم وإنشاء مجموعة من جداول جديدة فارغة في سنة قادمة
    ''' Delete a number of past years as a user's choice and create a collection of new empty tables in a coming year
    ''' </summary>

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click


        If GetListExceptUpdated() Then
            ' Any answer other than No goes ahead.
            If MsgBox(StringTable.GetString91() & YearNum & StringTable.GetString92(), _
                      MsgBoxStyle.YesNo, StringTable.GetString93()) _
                                                        <> MsgBoxResult.No Then

                DatabaseModule.ExecuteCommand(StringTable.GetString94() & YearNum)

                ' New tables are for the year after the picked one, so picking Y prepares Y + 1.
                SourceYear = DatePicker.Value.Year + 1

                _SourceQuery = StringTable.GetString95() & SourceYear.ToString & StringTable.GetString96()
                DatabaseModule.ExecuteCommand(_SourceQuery)

                'CREATE AND COPY NEW TABLE
                _SourceQuery = StringTable.GetString97()
                DatabaseModule.ExecuteCommand(_SourceQuery)

                MsgBox(StringTable.GetString98(), MsgBoxStyle.Information, StringTable.GetString90())
                Me.Close()

            End If
        End If


    End Sub

    ''' <summary>
    ''' إلغاء
    ''' Cancel
    ''' </summary>

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click

        Me.Close()
    End Sub

End Class
