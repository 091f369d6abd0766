''' <summary>
''' Edits the stored code formats of one transaction type: SalesForm sets MasterType (the type, as
''' SaleEntryForm passes it in _transactionType) and MasterName (the title) before showing it. The
''' list is the one SaleEntryForm's format menu reads.
''' </summary>
Partial Public Class DlgMaster
    Friend MasterType, MasterName As String
    Dim DT As DataTable

    Private Sub DlgMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & MasterName
        DT = DatabaseModule.LoadTable(StringTable.GetString206() & MasterType & StringTable.GetString1183())
        Grid.DataSource = DT
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Grid.EndEdit()
        DatabaseModule.ReloadSchema()
        DatabaseModule.SaveTable(DT)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
