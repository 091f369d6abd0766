' An About dialog that fills its labels from license and company values held in DatabaseModule. It
' starts a blinking timer once expiry is within seven days. It also lets the user pick a license
' file, whose bytes go to LicenseImporter as a stream. Option Compare Text makes the string
' comparisons below case-insensitive.
Option Compare Text

Imports System.IO
Imports App.Strings

Public NotInheritable Class AboutForm

    Private Sub AboutForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & StringTable.GetString1410()
        lblProduct_Name.Text = Application.ProductName
        Me.lblVersion.Text = StringTable.GetString1411() & My.Application.Info.Version.ToString
        Me.lblCompany.Text = DatabaseModule.UserName
        Me.lblAddress.Text = DatabaseModule.CompanyName
        ' When the trimmed license number matches this table string, only the license type is
        ' shown; otherwise the number and type are joined by a separator.
        If DatabaseModule.LicenseNumber.Trim = StringTable.GetString102() Then
            Me.lblCity.Text = DatabaseModule.LicenseType
        Else
            Me.lblCity.Text = DatabaseModule.LicenseNumber & StringTable.CachedString926() & DatabaseModule.LicenseType
        End If
        Me.lblLicense_Qty.Text = StringTable.GetString1412() & DatabaseModule.UserLimit.ToString
        Me.lblStart_Date.Text = StringTable.GetString1413() & Format(DatabaseModule.ReleaseDate, StringTable.GetString371())
        Me.lblEnd_Date.Text = StringTable.GetString1414() & Format(DatabaseModule.ExpiryDate, StringTable.GetString371())
        ' Example: with expiry on the 10th, the check passes from the 3rd onward, and also for any
        ' date already past expiry.
        If DatabaseModule.ExpiryDate.AddDays(-7) < Now Then
            Timer1.Enabled = True
        End If

    End Sub

#Region " Efek Reminder Berkedip-kedip "

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick flips red and black, so the end-date label blinks; any other starting colour
        ' becomes red first.
        If lblEnd_Date.ForeColor = Color.Red Then
            lblEnd_Date.ForeColor = Color.Black
            Exit Sub
        End If
        lblEnd_Date.ForeColor = Color.Red

    End Sub


#End Region

    Private Sub lkRegistration_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkRegistration.LinkClicked
        Process.Start(StringTable.GetString222())
    End Sub

    Private Sub lblRead_License_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblRead_License.LinkClicked
        OFD.Title = StringTable.GetString1415()
        OFD.FileName = StringTable.GetString102()
        OFD.Filter = StringTable.GetString1416()
        OFD.DefaultExt = StringTable.GetString1417()
        OFD.ShowDialog()

        ' The file name is compared with the same string assigned before the dialog opened, so an
        ' unchanged name skips the import.
        If OFD.FileName <> StringTable.GetString102() Then
            Dim adataLic As New MemoryStream
            Dim abytes() As Byte = File.ReadAllBytes(OFD.FileName)
            adataLic.Write(abytes, 0, abytes.Length)
            ' The form closes only when the import reports success; on failure it stays open.
            If LicenseImporter.ImportLicenseStream(adataLic) Then
                Me.Close()
            End If

        End If
    End Sub

    Private Sub cmdClose_Click(sender As System.Object, e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
