' Notice window whose title joins the product name with a table string; its link opens another
' table string, and its close button dismisses the window.
Imports App.Strings

Public NotInheritable Class ExpiryNoticeForm


    Private Sub ExpiryNoticeForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = System.Windows.Forms.Application.ProductName & StringTable.GetString221()


    End Sub
    Private Sub lkRegistration_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkRegistration.LinkClicked
        ' Process.Start hands the table string to the operating system to open.
        Process.Start(StringTable.GetString222())
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
