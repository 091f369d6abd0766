''' <summary>
''' The report settings dialog that SalesForm opens. What it sets is not in the repository: it
''' shows the product name as its title and closes.
''' </summary>
Public Class DlgReportSetting
    Inherits System.Windows.Forms.Form

    Private Sub DlgReportSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName
    End Sub
End Class
