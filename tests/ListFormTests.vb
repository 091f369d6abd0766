Imports System.Windows.Forms

Public Class ListFormTests
    ''' <summary>Offers the Delete key to the form's command keys with the focus on the given control, as the window system does.</summary>
    Private Function DeleteIsTakenAsCommand(form As Form, focused As Control) As Boolean
        form.ActiveControl = focused
        Return focused.PreProcessMessage(Message.Create(focused.Handle, &H100, New IntPtr(Keys.Delete), IntPtr.Zero))
    End Function

    <Fact>
    Public Sub DeleteInAFilterBoxEditsTheTextAndFromTheGridDeletes()
        Dim customers As New CustomerListForm
        Assert.False(DeleteIsTakenAsCommand(customers, customers.NameBox))
        Assert.True(DeleteIsTakenAsCommand(customers, customers.CustomerGrid))
        Dim products As New ProductListForm
        Assert.False(DeleteIsTakenAsCommand(products, products.SearchNameTextBox))
        Assert.True(DeleteIsTakenAsCommand(products, products.ProductGrid))
    End Sub
End Class
