Imports App.Strings

Module DatabaseSetup
    ''' <summary>
    ''' Opens the shared connection with BaseConnectionString, so it expects that connection to be
    ''' closed on entry. It returns True when the lookup built around ProductName yields at least
    ''' one row: one row gives True, zero rows give False. It closes the connection again before
    ''' returning.
    ''' </summary>
    Function HasRecords() As Boolean
        'digunakan untuk menentukan apakah tabel report telah tercipta
        Dim dtoutcome As DataTable
        DatabaseModule.Connection.ConnectionString = DatabaseModule.BaseConnectionString
        DatabaseModule.Connection.Open()

        dtoutcome = DatabaseModule.LoadTable(StringTable.CachedString880() & DatabaseModule.ProductName & StringTable.GetString309())

        If dtoutcome.Rows.Count > 0 Then
            HasRecords = True
        Else
            HasRecords = False
        End If
        DatabaseModule.Connection.Close()
    End Function

    ''' <summary>
    ''' Runs one command assembled from ProductName and DatabaseFolder, then closes the connection.
    ''' The folder appears twice, each time followed by GetString165 and ProductName. ResetDatabase
    ''' repeats the same command text, so an edit here must also be made there.
    ''' </summary>
    Sub CreateSchema()
        DatabaseModule.Connection.ConnectionString = DatabaseModule.BaseConnectionString
        DatabaseModule.Connection.Open()
        'Membuat journal_trans
        DatabaseModule.ExecuteCommand(StringTable.CachedString881() & DatabaseModule.ProductName & StringTable.CachedString882() & DatabaseModule.ProductName & StringTable.CachedString883() & DatabaseModule.DatabaseFolder _
        & StringTable.GetString165() & DatabaseModule.ProductName & StringTable.CachedString884() & DatabaseModule.ProductName & StringTable.CachedString885() & DatabaseModule.DatabaseFolder _
        & StringTable.GetString165() & DatabaseModule.ProductName & StringTable.CachedString886())

        DatabaseModule.Connection.Close()
    End Sub


    Sub ResetDatabase()
        ' Closing first means the Open below does not depend on the state the caller left the
        ' connection in.
        DatabaseModule.Connection.Close()
        DatabaseModule.Connection.ConnectionString = DatabaseModule.BaseConnectionString
        DatabaseModule.Connection.Open()
        ' Two preparatory commands, both keyed by ProductName, run before the same creation
        ' command used by CreateSchema.
        DatabaseModule.ExecuteCommand(StringTable.CachedString887() & DatabaseModule.ProductName & StringTable.CachedString888())
        DatabaseModule.ExecuteCommand(StringTable.CachedString889() & DatabaseModule.ProductName & StringTable.CachedString890())
        'Membuat journal_trans
        DatabaseModule.ExecuteCommand(StringTable.CachedString881() & DatabaseModule.ProductName & StringTable.CachedString882() & DatabaseModule.ProductName & StringTable.CachedString883() & DatabaseModule.DatabaseFolder _
        & StringTable.GetString165() & DatabaseModule.ProductName & StringTable.CachedString884() & DatabaseModule.ProductName & StringTable.CachedString885() & DatabaseModule.DatabaseFolder _
        & StringTable.GetString165() & DatabaseModule.ProductName & StringTable.CachedString886())
        DatabaseModule.Connection.Close()

        ' The connection string is only swapped while the connection is closed. After this point
        ' the module works against FullConnectionString instead of BaseConnectionString.
        DatabaseModule.Connection.ConnectionString = DatabaseModule.FullConnectionString
        'Mencek apa ada tabel baru
        DatabaseModule.Connection.Open()
        ' InstallTables uses the connection opened just above, and ResetDatabase leaves it open on
        ' return, unlike the other routines here.
        SchemaInstaller.InstallTables()
    End Sub

    ''' <summary>
    ''' Does not set the connection string or open the connection, so the caller must already have
    ''' DatabaseModule.Connection open on the right database. backupPath is placed as-is into the
    ''' command text.
    ''' </summary>
    Sub BackupDatabase(ByVal backupPath As String)
        ' Any error jumps to errHandler, which only shows a message box, so the caller gets no
        ' signal that the backup failed.
        On Error GoTo errHandler
        DatabaseModule.ExecuteCommand(StringTable.CachedString891() & DatabaseModule.ProductName & StringTable.CachedString892() & backupPath & StringTable.GetString309())

        ' Keeps the success path from falling into the handler.
        Exit Sub
errHandler:
        MsgBox(Err.Description, vbInformation, StringTable.GetString90())
        Err.Description = StringTable.GetString102()
    End Sub

    Sub RestoreDatabase(ByVal backupPath As String)
        'awalnya masih berada pada database rumah
        DatabaseModule.Connection.Close()
        DatabaseModule.Connection.ConnectionString = DatabaseModule.BaseConnectionString
        DatabaseModule.Connection.Open()

        ' Same first command as ResetDatabase, run before the command that takes backupPath.
        DatabaseModule.ExecuteCommand(StringTable.CachedString887() & DatabaseModule.ProductName & StringTable.CachedString888())

        'Setelah instalasi selesai maka ddimasukkan ke biro
        DatabaseModule.ExecuteCommand(StringTable.CachedString893() & DatabaseModule.ProductName & StringTable.CachedString894() & backupPath & StringTable.CachedString895() & DatabaseModule.ProductName & StringTable.CachedString896() & DatabaseModule.DatabaseFolder & StringTable.GetString165() & DatabaseModule.ProductName & _
        StringTable.CachedString897() & DatabaseModule.ProductName & StringTable.CachedString898() & DatabaseModule.DatabaseFolder & StringTable.GetString165() & DatabaseModule.ProductName & StringTable.CachedString899())

        ' Runs after the restore command, with the same opening fragment as the first command but
        ' a different ending.
        DatabaseModule.ExecuteCommand(StringTable.CachedString887() & DatabaseModule.ProductName & StringTable.CachedString900())

        DatabaseModule.Connection.Close()
    End Sub

End Module
