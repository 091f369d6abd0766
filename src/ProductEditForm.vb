''' <summary>
''' Adds or edits one product for ProductListForm, which sets _productId and _isEditing before showing
''' it and reads _saved afterwards.
''' </summary>
Partial Public Class ProductEditForm
    Friend _productId As String
    Friend _isEditing, _saved As Boolean
    Dim DT As DataTable

    Private Sub ProductEditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _saved = False
        TxtSale_Price.DisplayFormat = DatabaseModule.CurrencyFormat
        TxtSale_Discount.DisplayFormat = AppSettings.DiscountFormat
        TxtSale_Discount_Price.DisplayFormat = DatabaseModule.CurrencyFormat
        ' A new product loads the empty row set of the id that means no product.
        DT = DatabaseModule.LoadTable(StringTable.CachedString1001() & If(_isEditing, _productId, StringTable.GetString50()) & StringTable.GetString309())
        If _isEditing Then
            txtProduct_Code.Text = DT.Rows(0).Item(StringTable.GetString259()).ToString
            txtProduct_Name.Text = DT.Rows(0).Item(StringTable.GetString261()).ToString
            txtUnit.Text = DT.Rows(0).Item(StringTable.CachedString1002()).ToString
            TxtSale_Price.Value = CDec(DT.Rows(0).Item(StringTable.CachedString1003()))
            TxtSale_Discount.Value = CDec(DT.Rows(0).Item(StringTable.CachedString1004()))
            TxtSale_Discount_Price.Value = CDec(DT.Rows(0).Item(StringTable.CachedString1005()))
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        DatabaseModule.ReloadSchema()
        Dim dr As DataRow = If(_isEditing, DT.Rows(0), DT.NewRow)
        dr.Item(StringTable.GetString259()) = DatabaseModule.TrimOrEmpty(txtProduct_Code.Text)
        dr.Item(StringTable.GetString261()) = DatabaseModule.TrimOrEmpty(txtProduct_Name.Text)
        dr.Item(StringTable.CachedString1002()) = DatabaseModule.TrimOrEmpty(txtUnit.Text)
        dr.Item(StringTable.CachedString1003()) = TxtSale_Price.Value
        dr.Item(StringTable.CachedString1004()) = TxtSale_Discount.Value
        dr.Item(StringTable.CachedString1005()) = TxtSale_Discount_Price.Value
        If _isEditing = False Then DT.Rows.Add(dr)
        DatabaseModule.SaveTable(DT)
        DT = DatabaseModule.FetchTable()
        My.Forms.ProductListForm._selectedId = DT.Rows(0).Item(StringTable.GetString258()).ToString
        _saved = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
