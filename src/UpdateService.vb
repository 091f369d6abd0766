Option Compare Text
Imports System.IO
Imports System.IO.Compression
Imports System.Net.Http
Imports App.Strings

Module UpdateService
    Private UpdateBaseUrl As String = StringTable.GetString1474()
    Public Async Function CheckForUpdateAsync(targetVersion As String, force As Boolean) As Task(Of Boolean)
        Dim updated As Boolean = False
        If targetVersion = StringTable.GetString50() Then Return False
        Dim client As New HttpClient()
        If force Then
            Dim licenseResponse = Await client.GetAsync(UpdateBaseUrl & AppSettings.SettingsKey & StringTable.GetString1541() & targetVersion & StringTable.GetString1421())
            If licenseResponse.IsSuccessStatusCode Then
                Dim licenseStream = Await licenseResponse.Content.ReadAsStreamAsync()
                Dim licenseData As MemoryStream = licenseStream
                If LicenseImporter.ImportLicenseStream(licenseData) Then
                    updated = True
                    Dim confirmResponse = Await client.GetAsync(UpdateBaseUrl & StringTable.GetString1542() & AppSettings.SettingsKey & StringTable.GetString1541() & targetVersion)
                End If
            End If
        End If
        Try
            ' Cek apakah aplikasi terbaru tersedia
            Dim versionResponse = Await client.GetAsync(UpdateBaseUrl & AppSettings.SettingsKey & StringTable.GetString1543() & targetVersion & StringTable.GetString1544())
            If versionResponse.IsSuccessStatusCode Then
                Dim remoteVersion As String = Await versionResponse.Content.ReadAsStringAsync()
                Dim localVersion As String = ConfigFile.ReadValue(StringTable.GetString1545())
                If remoteVersion > localVersion Then
                    ' Ada pembaruan aplikasi
                    Dim packageResponse = Await client.GetAsync(UpdateBaseUrl & AppSettings.SettingsKey & StringTable.GetString1543() & targetVersion & StringTable.GetString1546())
                    If packageResponse.IsSuccessStatusCode Then
                        If MsgBox(StringTable.GetString1547(), vbYesNo + vbQuestion, StringTable.GetString93()) = vbYes Then
                            Dim packageStream = Await packageResponse.Content.ReadAsStreamAsync()
                            Dim packageData As MemoryStream = packageStream
                            Dim archive As New ZipArchive(packageData)
                            Dim folderPath As String
                            For Each entry In archive.Entries
                                If entry.Name = StringTable.GetString102() Then
                                    folderPath = ResolveEntryPath(Directory.GetCurrentDirectory(), Left(entry.FullName, entry.FullName.Length - 1))
                                    If folderPath Is Nothing Then Continue For
                                    If Not My.Computer.FileSystem.DirectoryExists(folderPath) Then
                                        My.Computer.FileSystem.CreateDirectory(folderPath)
                                    End If
                                Else
                                    Dim entryPath As String = ResolveEntryPath(AppDomain.CurrentDomain.BaseDirectory, entry.FullName)
                                    If entryPath Is Nothing Then Continue For
                                    entry.ExtractToFile(entryPath, True)
                                End If
                            Next
                            ConfigFile.WriteValue(StringTable.GetString1545(), remoteVersion)
                            MsgBox(StringTable.GetString1548(), vbInformation, StringTable.GetString90())
                            updated = True
                        End If
                    End If
                End If
            End If
        Catch
            ' Abaikan error
        End Try
        Return updated
    End Function
    Private Function ResolveEntryPath(baseDirectory As String, relativePath As String) As String
        Dim basePath As String = Path.GetFullPath(baseDirectory)
        If Not basePath.EndsWith(Path.DirectorySeparatorChar.ToString()) Then basePath &= Path.DirectorySeparatorChar
        Dim fullPath As String = Path.GetFullPath(Path.Combine(basePath, relativePath))
        If Not fullPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase) Then Return Nothing
        Return fullPath
    End Function
    ' Cek hanya update aplikasi
    Public Async Function CheckVersionNoticeAsync() As Task(Of Boolean)
        Dim localVersion As String = My.Application.Info.Version.ToString
        Dim succeeded As Boolean = False

        Dim client As New HttpClient()
        Try
            Dim versionResponse = Await client.GetAsync(UpdateBaseUrl & AppSettings.SettingsKey & StringTable.GetString1549())
            If versionResponse.IsSuccessStatusCode Then
                Dim remoteVersion As String = Await versionResponse.Content.ReadAsStringAsync()
                ' Jika ada versi baru
                If remoteVersion > localVersion Then
                    Dim noticeResponse = Await client.GetAsync(UpdateBaseUrl & AppSettings.SettingsKey & StringTable.GetString1550())
                    If noticeResponse.IsSuccessStatusCode Then
                        Dim notice As String = Await noticeResponse.Content.ReadAsStringAsync()
                        notice = StringTable.GetString1551() & My.Application.Info.Version.ToString & StringTable.GetString1552() & remoteVersion & StringTable.GetString1553() & notice
                        MsgBox(notice, vbInformation, StringTable.GetString1554())
                        LaunchUpdateScript(UpdateBaseUrl & AppSettings.SettingsKey & StringTable.GetString1555())
                        succeeded = True
                    End If
                End If
            End If
        Catch ' Abaikan error
        End Try
        Return succeeded
    End Function
    Public Async Sub LaunchUpdateScript(downloadUrl As String)
        Dim tempPath As String = Path.GetTempPath()
        Dim downloadPath As String = Path.Combine(tempPath, StringTable.GetString1556())
        Dim scriptPath As String = Path.Combine(tempPath, StringTable.GetString1557())
        Try
            If File.Exists(downloadPath) Then File.Delete(downloadPath)
            Using client As New HttpClient()
                client.Timeout = TimeSpan.FromMinutes(10)

                Using responseStream As Stream = Await client.GetStreamAsync(downloadUrl)
                    Using destinationFile As New FileStream(downloadPath, FileMode.Create, FileAccess.Write)
                        Await responseStream.CopyToAsync(destinationFile)
                    End Using
                End Using
            End Using
        Catch downloadError As Exception
            MessageBox.Show(StringTable.GetString1558() & downloadError.Message)
            Return
        End Try
        Try
            Using writer As New StreamWriter(scriptPath)
                writer.WriteLine(StringTable.GetString1559())
                writer.WriteLine(StringTable.GetString1560())
                writer.WriteLine(StringTable.GetString1561())
                writer.WriteLine(StringTable.GetString1562())
                writer.WriteLine(String.Format(StringTable.GetString1563(), downloadPath, Application.StartupPath))
                writer.WriteLine(String.Format(StringTable.GetString1564(), Application.ExecutablePath))
                writer.WriteLine(String.Format(StringTable.GetString1565(), downloadPath))
                writer.WriteLine(StringTable.GetString1566())
            End Using
        Catch writeError As Exception
            MessageBox.Show(StringTable.GetString1567() & writeError.Message)
            Return
        End Try
        Dim startInfo As New ProcessStartInfo(scriptPath) With {
            .WindowStyle = ProcessWindowStyle.Hidden,
            .UseShellExecute = True,
            .Verb = StringTable.GetString62()
        }
        Process.Start(startInfo)
        DatabaseModule.Shutdown()
    End Sub
End Module
