' Payment dialog: ticking the paid box enables the date picker, and the Friend flag _confirmed
' tells callers whether OK, rather than Cancel or closing otherwise, ended it.
Imports App.Strings

Public Class PaymentEntryForm

    Friend _confirmed As Boolean
    Dim OnDate As Date

    Private Sub PaymentEntryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = System.Windows.Forms.Application.ProductName & StringTable.GetString230()
        ' Reset on each load so a reopened instance cannot report an earlier OK.
        _confirmed = False

    End Sub

    Private Sub chkPaid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPaid.CheckedChanged
        dtDate.Enabled = (chkPaid.Checked)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        _confirmed = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
