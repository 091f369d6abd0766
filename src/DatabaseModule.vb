' Holds the application's shared global state and the single SQL Server connection, data adapter
' and command builder that every data helper here reuses. Initialize must run before anything
' else. It resolves the working folders from the config file, builds the two connection strings
' and creates the schema when needed. It then loads and decrypts the stored license and enforces
' the user limit. LoadTable, ExecuteCommand, FetchTable, SaveTable and the transaction helpers all
' act on the same Adapter.SelectCommand, so each call replaces the previous command text. Shutdown
' optionally writes a rotating backup, releases the shared objects and ends the process. Option
' Compare Text makes every = and <> string comparison in this file case-insensitive.
Option Compare Text

Imports App.Strings

Friend Module DatabaseModule
    Public LicenseKey, VersionTag As String
    Public SettingsTable As DataTable
    Public FullConnectionString, BaseConnectionString, ProductName, DatabaseFolder, DataFolder, DocumentsFolder, DatabaseName As String
    Public ServerName As String = StringTable.GetString1422
    Public InstanceName As String = StringTable.GetString1423
    Public DecimalSeparator, SelectedIds As String
    Public PageSize As Integer
    Public ReleaseDate, ExpiryDate As Date
    Public CustomerName As String = StringTable.GetString50
    Public UserName As String = StringTable.GetString102
    Public CompanyName As String = StringTable.GetString102
    Public LicenseNumber As String = StringTable.GetString102
    Public LicenseType As String = StringTable.GetString102
    Public ConfigFilePath As String
    Public BackupNote As String
    Public ReportPeriod As String
    Public ReportName As String
    ''' <summary>
    ''' True when the database is local or the configured host is this machine; it gates schema
    ''' creation, the active-machine count and backups.
    ''' </summary>
    Public IsAdminMode As Boolean
    Public IsTrialMode As Boolean
    Public CurrencyFormat As String
    Public DateFormat As String
    Public QuantityFormat As String
    Public CurrencyCode As String
    Public CurrencyName As String
    ''' <summary>
    ''' Set by Initialize from whether the stored license column is DBNull.
    ''' </summary>
    Public IsFirstRun As Boolean
    Public IsUpdatePending As Boolean = False
    ''' <summary>
    ''' Raw license text split into fields by LicenseImporter.ParseLicenseData.
    ''' </summary>
    Public LicenseFields() As String
    ''' <summary>
    ''' Starts at 1 and is replaced by field 6 of a parsed license.
    ''' </summary>
    Public UserLimit As Byte = 1
    ''' <summary>
    ''' Connection, Adapter and CommandBuilder are created once in Initialize and shared by all the
    ''' data helpers below.
    ''' </summary>
    Public Connection As SqlClient.SqlConnection
    Public Adapter As SqlClient.SqlDataAdapter
    Public CommandBuilder As SqlClient.SqlCommandBuilder
    Public Transaction As SqlClient.SqlTransaction
    Public BackupEnabled As Boolean

    Public Sub Initialize()
        Dim basePath, programFilesPath As String
        ' When the executable runs from under the 32-bit Program Files folder, the config and data
        ' live beside the common application data folder instead of the install folder.
        programFilesPath = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86)
        If System.Windows.Forms.Application.StartupPath.StartsWith(programFilesPath, StringComparison.OrdinalIgnoreCase) Then
            basePath = System.IO.Directory.GetParent(Application.CommonAppDataPath).FullName()
        Else
            basePath = System.Windows.Forms.Application.StartupPath()
        End If
        ConfigFilePath = basePath & StringTable.GetString1424
        ' On first start a six-line default config file is written, so the ConfigFile.ReadValue
        ' calls below find their keys.
        If Not My.Computer.FileSystem.FileExists(ConfigFilePath) Then
            Dim writer As New IO.StreamWriter(ConfigFilePath, False)
            writer.WriteLine(StringTable.GetString1425)
            writer.WriteLine(StringTable.GetString1426)
            writer.WriteLine(StringTable.GetString1427)
            writer.WriteLine(StringTable.GetString1428)
            writer.WriteLine(StringTable.GetString1429)
            writer.WriteLine(StringTable.GetString1430)
            writer.Close()
        End If

        ' A configured folder that does not exist falls back to a folder under basePath, which is
        ' created if missing. DataFolder below follows the same pattern.
        DatabaseFolder = ConfigFile.ReadValue(StringTable.GetString1431)
        If Not My.Computer.FileSystem.DirectoryExists(DatabaseFolder) Then
            DatabaseFolder = basePath & StringTable.GetString1432
            If Not My.Computer.FileSystem.DirectoryExists(DatabaseFolder) Then
                My.Computer.FileSystem.CreateDirectory(DatabaseFolder)
            End If
        End If

        Try
            ' A missing or non-Boolean setting makes CBool throw. The handler then rewrites the
            ' setting and disables backups.
            BackupEnabled = CBool(ConfigFile.ReadValue(StringTable.GetString1433))
        Catch ex As Exception
            ConfigFile.WriteValue(StringTable.GetString1433, StringTable.GetString50)
            BackupEnabled = False
        End Try

        DataFolder = ConfigFile.ReadValue(StringTable.GetString1434)
        If Not My.Computer.FileSystem.DirectoryExists(DataFolder) Then
            DataFolder = basePath & StringTable.GetString1435
            If Not My.Computer.FileSystem.DirectoryExists(DataFolder) Then
                My.Computer.FileSystem.CreateDirectory(DataFolder)
            End If
        End If

        DocumentsFolder = ConfigFile.ReadValue(StringTable.GetString449)
        If Not My.Computer.FileSystem.DirectoryExists(DocumentsFolder) Then
            DocumentsFolder = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        End If

        ProductName = ConfigFile.ReadValue(StringTable.GetString1436)
        If ProductName = StringTable.GetString102 Then
            ProductName = System.Windows.Forms.Application.ProductName
        End If
        ' Upper-casing the host has no effect on the later comparisons because Option Compare Text
        ' already ignores case.
        Dim serverHost As String = UCase(ConfigFile.ReadValue(StringTable.GetString1437))
        Dim extraParameter As String = ConfigFile.ReadValue(StringTable.GetString1438)

        Dim useLocalDb As Boolean
        ' A host equal to the GetString102 value selects the local database.
        If serverHost = StringTable.GetString102 Then
            useLocalDb = True
            ' If that registry key is absent, the local engine is treated as not installed and a
            ' download dialog is shown.
            If Microsoft.Win32.Registry.LocalMachine.OpenSubKey(StringTable.GetString1439) Is Nothing Then
                Dim installerVersion As String = ConfigFile.ReadValue(StringTable.GetString1440)
                If installerVersion = StringTable.GetString102 Then
                    ' The registry value picks the installer variant. A value of 10 or more
                    ' selects GetString1443, and anything lower selects GetString1444.
                    If CInt(Microsoft.Win32.Registry.LocalMachine.OpenSubKey(StringTable.GetString1441).GetValue(StringTable.GetString1442)) >= 10 Then
                        installerVersion = StringTable.GetString1443
                    Else
                        installerVersion = StringTable.GetString1444
                    End If
                End If
                System.Windows.Forms.Application.EnableVisualStyles()
                Dim downloadForm As New DownloadProgressForm
                downloadForm.FileVersion = installerVersion
                ' Cancelling the download ends the whole application immediately.
                If downloadForm.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    End
                End If
            End If
        Else
            useLocalDb = False
        End If
        Dim securityOption As String, createSchema As Boolean
        ' Admin mode and the security option depend on whether the database is served from this
        ' machine.
        If serverHost = My.Computer.Name Or useLocalDb = True Then
            IsAdminMode = True
            securityOption = StringTable.GetString1445
        Else
            IsAdminMode = False
            securityOption = StringTable.GetString1446
        End If

        If useLocalDb = True Then
            DatabaseName = StringTable.GetString1447
            ' BaseConnectionString omits the ProductName part that FullConnectionString adds. The
            ' base one serves the setup and machine queries, and the full one serves everything
            ' after.
            BaseConnectionString = StringTable.GetString1448 & DatabaseName & StringTable.GetString1449
            FullConnectionString = StringTable.GetString1448 & DatabaseName & StringTable.GetString1450 & ProductName & StringTable.GetString1451 & DatabaseFolder & StringTable.GetString165 & ProductName & StringTable.GetString1452
        Else
            DatabaseName = serverHost & StringTable.GetString1453
            If extraParameter = StringTable.GetString102 Then
                BaseConnectionString = StringTable.GetString1454 & DatabaseName & StringTable.GetString1455 & ServerName & StringTable.GetString1456 & InstanceName & StringTable.GetString1457 & securityOption
                FullConnectionString = StringTable.GetString1454 & DatabaseName & StringTable.GetString1450 & ProductName & StringTable.GetString1458 & ServerName & StringTable.GetString1456 & InstanceName & StringTable.GetString1457 & securityOption
            Else
                BaseConnectionString = StringTable.GetString1454 & DatabaseName & StringTable.GetString1455 & ServerName & StringTable.GetString1456 & InstanceName & StringTable.GetString1457 & securityOption & StringTable.GetString1459 & extraParameter
                FullConnectionString = StringTable.GetString1454 & DatabaseName & StringTable.GetString1450 & ProductName & StringTable.GetString1458 & ServerName & StringTable.GetString1456 & InstanceName & StringTable.GetString1457 & securityOption & StringTable.GetString1459 & extraParameter
            End If
        End If

        Connection = New SqlClient.SqlConnection
        Adapter = New SqlClient.SqlDataAdapter
        CommandBuilder = New SqlClient.SqlCommandBuilder
        ' The select command is created from the shared connection, and the command builder is
        ' bound to the adapter. Later SaveTable calls therefore get insert, update and delete
        ' commands generated from whatever select ran last.
        Adapter.SelectCommand = Connection.CreateCommand
        CommandBuilder.DataAdapter = Adapter
        Dim activeMachines As String = StringTable.GetString102
        Dim table As DataTable
        Dim userCount As Integer
        If IsAdminMode = True Then
            ' Schema creation is requested when DatabaseSetup.HasRecords is False. For a local
            ' database it is requested only if the database file is also missing.
            If DatabaseSetup.HasRecords = False Then
                If useLocalDb = True Then
                    If Not My.Computer.FileSystem.FileExists(DatabaseFolder & StringTable.GetString165 & ProductName & StringTable.GetString1452) Then
                        createSchema = True
                    End If
                Else
                    createSchema = True
                End If
            End If
            If createSchema = True Then DatabaseSetup.CreateSchema()
            Connection.ConnectionString = BaseConnectionString
            Connection.Open()
            ' Lists the rows tied to this product. Each value of the GetString1462 column is
            ' joined into activeMachines for the limit message.
            table = LoadTable(StringTable.GetString1460 & My.Computer.Name & StringTable.GetString1461 & ProductName & StringTable.GetString309)
            ' After the loop userCount equals the row count. For example, 3 rows leave it at 3,
            ' and no rows leave it at 0. Outside admin mode it stays 0.
            For userCount = 0 To table.Rows.Count - 1
                If userCount = 0 Then
                    activeMachines = table.Rows(userCount).Item(StringTable.GetString1462).ToString
                Else
                    activeMachines = activeMachines & StringTable.CachedString926 & table.Rows(userCount).Item(StringTable.GetString1462).ToString
                End If
            Next
            Connection.Close()
        End If

        VersionTag = StringTable.CachedString812 & My.Application.Info.Version.ToString
        ' From here on every helper runs against the full connection string. InstallTables
        ' therefore runs only after the schema exists and the connection is open.
        Connection.ConnectionString = FullConnectionString
        Connection.Open()
        If createSchema = True Then SchemaInstaller.InstallTables()

        Dim licenseStream As New System.IO.MemoryStream
        table = LoadTable(StringTable.GetString1463)
        ' Row 0 must exist. A non-null binary column is decrypted and parsed into the license
        ' globals, and a null one marks a first run.
        If Not IsDBNull(table.Rows(0).Item(StringTable.GetString1464)) Then
            Dim licenseBytes() As Byte
            licenseBytes = table.Rows(0).Item(StringTable.GetString1464)
            licenseStream.Write(licenseBytes, 0, licenseBytes.Length)
            licenseStream.Position = 0
            LicenseImporter.ParseLicenseData(TextDecryptor.Decrypt(licenseStream))
            IsFirstRun = False
        Else
            IsFirstRun = True
            UserName = StringTable.CachedString973
        End If
        DecimalSeparator = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        AppSettings.Get_Company_Details()
        AppSettings.UpdateTitleBar()
        ' With 2 listed rows and a UserLimit of 2, the message is shown and the application ends.
        ' When userCount is 0, only a limit of 0 stops it.
        If userCount >= UserLimit Then
            MsgBox(StringTable.GetString1465 & activeMachines & StringTable.GetString553, MsgBoxStyle.Information, StringTable.GetString90)
            End
        End If
    End Sub

    Public Sub Shutdown()
        If IsAdminMode = True And BackupEnabled = True Then
            Dim backupFiles As IEnumerable(Of IO.FileInfo)
            ' Backup files are ordered newest first, so the queue's first element is the most
            ' recently written backup.
            backupFiles = From file As IO.FileInfo In New IO.DirectoryInfo(DataFolder).GetFiles(StringTable.GetString1466) _
                          Order By file.LastWriteTime Descending Select file
            Dim fileQueue As System.Collections.Generic.Queue(Of System.IO.FileInfo) = _
                    New System.Collections.Generic.Queue(Of System.IO.FileInfo)(backupFiles)

            Dim slot, lastSlot As Byte
            If fileQueue.Count = 0 Then
                slot = 1
            Else
                ' Reads the slot number from the newest file name, starting at character 11 and
                ' ending before the first GetString553 separator. If that slot is 1, the new
                ' backup goes to slot 2, and otherwise to slot 1. Two backups therefore alternate,
                ' and the older one is always overwritten.
                lastSlot = CByte(Split(Mid(fileQueue.ElementAtOrDefault(0).Name, 11), StringTable.GetString553)(0))
                If lastSlot = 1 Then
                    slot = 2
                Else
                    slot = 1
                End If
            End If

            Dim backupPath As String = DataFolder & StringTable.GetString1467 & slot.ToString & StringTable.GetString1468
            ' Any existing file in the chosen slot is deleted before DatabaseSetup.BackupDatabase
            ' writes to that path.
            If My.Computer.FileSystem.FileExists(backupPath) Then My.Computer.FileSystem.DeleteFile(backupPath)

            DatabaseSetup.BackupDatabase(backupPath)
        End If

        ' The shared objects are released and the process ends, so no helper in this module is
        ' usable afterwards.
        Adapter.Dispose()
        CommandBuilder.Dispose()
        Connection.Close()
        Connection.Dispose()
        End
    End Sub

    Public Function LoadTable(ByVal sql As String) As DataTable
        ' If the first attempt fails while the connection is closed, the connection is opened and
        ' the query is retried by recursion. Any other failure shows a message and the function
        ' returns Nothing, so callers receive no table.
        On Error GoTo err_
        Dim table As New DataTable
        Adapter.SelectCommand.CommandText = sql
        Adapter.Fill(table)
        Return table
err_:
        If Connection.State = ConnectionState.Closed Then
            Connection.Open()
            table = LoadTable(sql)
            Return table
        Else
            MsgBox(Err.Description, MsgBoxStyle.Information, StringTable.GetString90)
        End If
    End Function


    Public Sub ExecuteCommand(ByVal sql As String)
        On Error GoTo err_
        Adapter.SelectCommand.CommandText = sql
        Adapter.SelectCommand.ExecuteNonQuery()
        Exit Sub
err_:
        ' Only one retry is made after reopening. An error during that retry is raised to the
        ' caller instead of being handled here.
        If Connection.State = ConnectionState.Closed Then
            Connection.Open()
            Adapter.SelectCommand.CommandText = sql
            Adapter.SelectCommand.ExecuteNonQuery()
        Else
            MsgBox(Err.Description, MsgBoxStyle.Information, StringTable.GetString90)
        End If
    End Sub

    Public Sub ReloadSchema()
        On Error GoTo err_
        ' Clears the commands generated from the previous select, so the next SaveTable rebuilds
        ' them from the select that runs next.
        CommandBuilder.RefreshSchema()
        Exit Sub
err_:
        If Connection.State = ConnectionState.Closed Then
            Connection.Open()
            CommandBuilder.RefreshSchema()
            Exit Sub
        Else
            MsgBox(Err.Description, MsgBoxStyle.Information, StringTable.GetString90)
        End If
    End Sub

    Public Sub SaveTable(ByVal table As DataTable)
        ' Relies on the command builder's generated commands, so the table must come from the most
        ' recent LoadTable or FetchTable on the shared adapter.
        Adapter.Update(table)
    End Sub

    Public Function FetchTable() As DataTable
        Dim table As New DataTable
        ' Re-runs whatever command text the shared select command currently holds.
        Adapter.Fill(table)
        Return table
    End Function

    Public Sub StartTransaction()
        On Error GoTo err_
        ' Any earlier transaction on the shared command is disposed before a new one begins on the
        ' same connection.
        If Not IsNothing(Adapter.SelectCommand.Transaction) Then Adapter.SelectCommand.Transaction.Dispose()
        Adapter.SelectCommand.Transaction = Connection.BeginTransaction
        Exit Sub
err_:
        If Connection.State = ConnectionState.Closed Then
            Connection.Open()
            If Not IsNothing(Adapter.SelectCommand.Transaction) Then Adapter.SelectCommand.Transaction.Dispose()
            Adapter.SelectCommand.Transaction = Connection.BeginTransaction
            Exit Sub
        Else
            MsgBox(Err.Description, MsgBoxStyle.Information, StringTable.GetString90)
        End If
    End Sub

    Public Sub CommitTransaction()
        ' Commit and rollback act on the transaction set by StartTransaction, so one of them must
        ' follow a successful StartTransaction.
        Adapter.SelectCommand.Transaction.Commit()
    End Sub

    Public Sub RollbackTransaction()
        Adapter.SelectCommand.Transaction.Rollback()
    End Sub

    Public Function TakeRight(ByVal text As String, ByVal length As Integer) As String
        ' Right returns the whole text when length exceeds it. For example, length 3 on "12345"
        ' gives "345".
        Return Right(text, length)
    End Function

    Public Function TrimOrEmpty(ByVal text As String) As String
        ' Returns the GetString102 value when trimming leaves only that value, and otherwise
        ' returns the trimmed text.
        If Trim(text) = StringTable.GetString102 Then
            Return StringTable.GetString102
        Else
            Return Trim(text)
        End If
    End Function
    Public Function ParseCents(ByVal value As Object) As Decimal
        If IsNothing(value) Then
            Return 0
        Else
            ' Drops the last character and divides by 100, so "12345" becomes 1234 / 100 = 12.34.
            ' Nothing gives 0.
            Return CDec(Left(value.ToString, value.ToString.Length - 1)) / 100
        End If
    End Function
    Public Function ToTrimmedString(ByVal value As Object) As String
        ' Nothing maps to the GetString102 value, and any other object to its trimmed ToString.
        If IsNothing(value) Then
            Return StringTable.GetString102
        Else
            Return Trim(value.ToString)
        End If
    End Function

    Public Function ParseDecimal(ByVal text As String) As Decimal
        If IsDBNull(text) Or text = StringTable.GetString102 Then Return 0
        ' CDec parses with the current culture, which matches the DecimalSeparator captured in
        ' Initialize.
        Return CDec(text)
    End Function

    Friend Function ByteToBool(ByVal value As Byte) As Boolean
        ' Any non-zero byte gives True.
        If value = 0 Or IsDBNull(value) Then
            Return False
        Else
            Return True
        End If
    End Function
    Public Function BoolToByte(ByVal value As Boolean) As Byte
        ' False compares equal to 0 and gives 0, and True gives 1.
        If value = 0 Then
            Return 0
        Else
            Return 1
        End If
    End Function


    ''' <summary>
    ''' The result is True only for Enter when the form is not closed.
    ''' </summary>
    Public Function HandleGridKey(ByVal keyCode As Integer, ByVal form As Form, ByVal closeOnEnter As Boolean, ByVal grid As DataGridView) As Boolean
        Dim enterPressed As Boolean
        ' Up and Down move the grid selection. Every other key is ignored.
        Select Case keyCode
            Case Keys.Enter
                If closeOnEnter Then
                    form.Close()
                Else
                    enterPressed = True
                End If
            Case Keys.Down
                MoveDown(grid)
            Case Keys.Up
                MoveUp(grid)
        End Select
        Return enterPressed
    End Function

    Public Sub MoveDown(ByVal grid As DataGridView)
        ' Moves to column 1 of the next row unless the current row is the last, so the selection
        ' stops at the bottom instead of wrapping.
        If grid.CurrentRow.Index < (grid.RowCount - 1) Then grid.CurrentCell = grid.Item(1, grid.Rows.GetNextRow(grid.CurrentRow.Index, DataGridViewElementStates.None))
    End Sub

    Public Sub MoveUp(ByVal grid As DataGridView)
        ' Mirrors MoveDown and stops at row 0.
        If grid.CurrentRow.Index > 0 Then grid.CurrentCell = grid.Item(1, grid.Rows.GetPreviousRow(grid.CurrentRow.Index, DataGridViewElementStates.None))
    End Sub

    Public Sub SelectRowByValue(ByVal grid As DataGridView, ByVal columnName As String, ByVal value As String)
        Dim rowIndex As Integer
        For rowIndex = 0 To grid.RowCount - 1
            If grid.Item(columnName, rowIndex).Value.ToString = value Then
                ' The next row after rowIndex - 1 is the matching row itself. Column 1 of the
                ' first match is selected and the search stops there.
                grid.CurrentCell = grid.Item(1, grid.Rows.GetNextRow(rowIndex - 1, DataGridViewElementStates.None))
                Exit Sub
            End If
        Next
    End Sub

    Public Function GetCurrentTime() As Date
        ' Returns the local machine clock.
        Return Now()
    End Function

    Public Function ShowReport(ByVal templatePath As String, Optional ByVal sql As String = "", Optional ByVal table As DataTable = Nothing) As Boolean
        ' A non-default sql loads the data here, and otherwise the passed table is used.
        If sql <> StringTable.GetString102 Then table = LoadTable(sql)
        My.Forms.ReportPreviewForm._templatePath = templatePath
        My.Forms.ReportPreviewForm._reportData = table
        My.Forms.ReportPreviewForm.ShowDialog()
        Dim result As Boolean = My.Forms.ReportPreviewForm._isPrinted
        ' If the preview form closes with _isPreviewing set, it is disposed and reopened on the
        ' same table without re-querying. This repeats until the flag is clear, and the last
        ' dialog's _isPrinted is returned.
        If My.Forms.ReportPreviewForm._isPreviewing Then
            My.Forms.ReportPreviewForm.Dispose()
            result = ShowReport(templatePath, StringTable.GetString102, table)
        Else
            My.Forms.ReportPreviewForm.Dispose()
        End If
        Return result
    End Function

End Module
