' Collects a special update code, passes it to UpdateService.CheckForUpdateAsync, and closes the
' dialog only when that check returns True; otherwise a message is shown.
Option Compare Text

Imports App.Strings

Public Class SpecialUpdateCodeForm

    Private Sub SpecialUpdateCodeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & StringTable.CachedString844()

    End Sub

    Private Async Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click

        ' Under Option Compare Text this comparison ignores case, so case variants of the rejected
        ' string also fall to the else branch.
        If SpecialUpdateCodeTextBox.Text <> StringTable.GetString102() Then
            Dim check_result As Boolean = Await UpdateService.CheckForUpdateAsync(SpecialUpdateCodeTextBox.Text, True)

            ' On a False result the form stays open, keeping the entered code for another attempt.
            If check_result = True Then
                Me.Close()
            Else
                MsgBox(StringTable.GetString1538(), MsgBoxStyle.Information, StringTable.GetString90())
            End If
        Else
            MsgBox(StringTable.GetString1539(), MsgBoxStyle.Information, StringTable.GetString90())
        End If

    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub
End Class
