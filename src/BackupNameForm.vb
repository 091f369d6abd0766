Option Compare Text

Imports App.Strings

''' <summary>
''' Asks for a backup name, prefilled from today's date, then backs the database up into the data
''' folder under that name, sets _saved and hands the file name to BackupForm before closing.
''' </summary>
Public Class BackupNameForm

    Friend _saved As Boolean

    Dim filename As String

    Private Sub BackupNameForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & StringTable.GetString168()

        ' Reset on every load, so a caller reading _saved after the form closes sees True only
        ' when OK ran a backup.
        Me._saved = False

        Me.txtBackup_Name.Text = Format(Today, StringTable.GetString175())
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Trim(Me.txtBackup_Name.Text) = StringTable.GetString102() Then
            MsgBox(StringTable.GetString176(), MsgBoxStyle.Information, StringTable.GetString90())
            Me.txtBackup_Name.Focus()
        Else
            Call DatabaseSetup.BackupDatabase(DatabaseModule.DataFolder & StringTable.GetString165() & Me.txtBackup_Name.Text & StringTable.GetString177())

            Me._saved = True

            ' Uses the same suffix as the backup path, so BackupForm gets the written file's name
            ' without the folder.
            My.Forms.BackupForm._selectedFile = Me.txtBackup_Name.Text & StringTable.GetString177()

            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
