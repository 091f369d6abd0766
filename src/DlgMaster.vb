''' <summary>
''' The format-code dialog that SalesForm opens with MasterType and MasterName. Its list and SQL
''' are not in the repository (see issue 4): it shows MasterName as its title and closes.
''' </summary>
Public Class DlgMaster
    Inherits System.Windows.Forms.Form
    Friend MasterType, MasterName As String

    Private Sub DlgMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & MasterName
    End Sub
End Class
