Imports System.Net
Imports System.Threading.Tasks
Imports System.IO
Imports System.ComponentModel

Public NotInheritable Class DownloadProgressForm

    ''' <summary>
    ''' Must be set before the form loads, because Load builds both the download URL and the temp
    ''' file name from it.
    ''' </summary>
    Friend FileVersion As String ' versi SFP
    Private sURL As String ' alamat URL file
    Private sPath As String


    Private Sub DownloadProgressForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        StartDownload()
    End Sub
    ''' <summary>
    ''' For example, a FileVersion of "2" gives the temp file "SFP 2.zip" and a URL ending in
    ''' "SFP%202.zip", where %20 encodes the space.
    ''' </summary>
    Private Sub StartDownload()
        ' alamat lengkap ke file
        sURL = "https://downloads.example/NR_frmsag.files/SFP%20" & FileVersion & ".zip"
        ' direktori File sementara Windows
        sPath = Path.Combine(Path.GetTempPath(), "SFP " & FileVersion & ".zip")

        ' tampilkan status
        lblStatus.Text = "Sedang mengunduh..."


        ' jika sudah ada file hasil download sebelum-nya
        ' hapus terlebih dahulu
        If (File.Exists(sPath)) Then
            ' Removes a leftover file from an earlier run so the new download starts from an empty
            ' target.
            File.Delete(sPath)
        End If

        ' download
        Using webClient As New WebClient()
            ' Both handlers are attached before DownloadFileAsync starts, so no progress or
            ' completion event is missed.
            AddHandler webClient.DownloadProgressChanged, AddressOf webClient_DownloadProgressChanged
            AddHandler webClient.DownloadFileCompleted, AddressOf webClient_DownloadFileCompleted
            ' Returns at once; the flow continues in the completion handler, which either aborts
            ' or starts extraction.
            webClient.DownloadFileAsync(New Uri(sURL), sPath)
        End Using
    End Sub
    Private Sub webClient_DownloadProgressChanged(sender As Object, e As Net.DownloadProgressChangedEventArgs)
        pbStatus.Value = e.ProgressPercentage
        Me.lblStatus.Text = _
             String.Format("Sedang mengunduh ({0}%)", e.ProgressPercentage)
    End Sub

    Private Async Sub webClient_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' On a download error, extraction is skipped and the form closes with Abort.
        If e.Error IsNot Nothing Then
            MessageBox.Show(Pengeluaran.Tentang_Microsoft_Word_RTFM, Pengeluaran.Oops_MSBCFF, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.DialogResult = DialogResult.Abort
            Me.Close() : Return
        End If

        Await Me.ExtractUpdatesAsync()
    End Sub

    Private Async Function ExtractUpdatesAsync() As Task
        Me.lblStatus.Text = "Membetulkan..."

        ' Switches to marquee because the external process reports no progress.
        pbStatus.Style = ProgressBarStyle.Marquee
        pbStatus.MarqueeAnimationSpeed = 30

        Dim hasil As Integer = 0
        Try
            ' Runs expand.exe on a worker thread so the wait does not freeze the form; the code
            ' after Await resumes on the UI thread, where the label and bar can be updated.
            hasil = Await Task.Run(Function()
                                       Using expandProcess As New Process()
                                           With expandProcess.StartInfo
                                               .FileName = "expand.exe"
                                               ' The path is quoted because the file name itself
                                               ' contains a space.
                                               .Arguments = String.Format("""{0}""", sPath)
                                               ' RunAs asks Windows for elevation; a Verb only
                                               ' takes effect when UseShellExecute is True.
                                               .Verb = "RunAs"
                                               .UseShellExecute = True
                                           End With
                                           expandProcess.Start()
                                           expandProcess.WaitForExit()
                                           Return expandProcess.ExitCode
                                       End Using
                                   End Function)
            ' Exit code 0 counts as success; any other code is appended to the error text.
            If hasil = 0 Then
                Me.lblStatus.Text = "Berhasil!"

                pbStatus.Style = ProgressBarStyle.Blocks
                pbStatus.Value = 100

                ' A one-second pause so the finished state is visible before the form closes.
                Await Task.Delay(1000)

                Me.DialogResult = DialogResult.OK
            Else
                MessageBox.Show(Pengeluaran.Tentang_Microsoft_Word_RTFM & hasil, Pengeluaran.Oops_MSBCFF, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.DialogResult = DialogResult.Abort
            End If
        Catch err As System.Exception
            ' Also catches Process.Start failures, such as the user declining the elevation
            ' prompt.
            MessageBox.Show(Pengeluaran.Gagal_menulis_ke_Microsoft_Word & err.Message, Pengeluaran.Oops_MSBCFF, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.DialogResult = DialogResult.Abort
        Finally
            ' Runs on every path, so the zip is removed whether extraction worked or not; a failed
            ' delete is ignored so Close still runs.
            If File.Exists(sPath) Then
                Try
                    File.Delete(sPath)
                Catch ignore As Exception
                End Try
            End If
            Me.Close()
        End Try
    End Function
End Class
