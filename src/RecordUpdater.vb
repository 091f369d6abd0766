' Looks up a row by id for type 3 or 4 and runs a command built from that row, returning False
' instead of raising if any step fails.
Option Compare Text
Imports App.Strings

Module RecordUpdater
    Function TryUpdateRecord(ByVal id As String, ByVal tipe As Byte, ByVal okeluar As Integer) As Boolean
        Dim dt As DataTable
        Dim sql As String = StringTable.GetString102()
        On Error GoTo errHnd
        ' Any other tipe leaves sql at its initial value, which is still passed to
        ' LoadTable.
        Select Case tipe
            Case 3
                ' Single quotes in id are doubled before it is concatenated into the query text.
                sql = StringTable.GetString1492() & okeluar.ToString & StringTable.GetString1493() & Replace(id, "'", "''")
            Case 4
                sql = StringTable.GetString1494() & okeluar.ToString & StringTable.GetString1495() & Replace(id, "'", "''")
        End Select
        dt = DatabaseModule.LoadTable(sql)
        If dt.Rows.Count > 0 Then
            ' Only the first row is used; GetString306 occurrences in its CachedString1016 column
            ' are replaced with GetString553 before concatenation.
            sql = String.Concat(StringTable.GetString1496(), Replace(dt.Rows(0).Item(StringTable.CachedString1016()).ToString, StringTable.GetString306(), StringTable.GetString553()), StringTable.GetString1497(), dt.Rows(0).Item(StringTable.GetString271()).ToString)
            DatabaseModule.ExecuteCommand(sql)
        End If
        TryUpdateRecord = True
        Exit Function
errHnd:
        TryUpdateRecord = False
    End Function
End Module
