Imports App.Strings

Module SchemaInstaller
    ''' <summary>
    ''' Runs seven fixed commands in this order and then seeds default rows. It does no connection
    ''' handling of its own, so DatabaseModule.Connection must already be open, as ResetDatabase
    ''' leaves it.
    ''' </summary>
    Sub InstallTables()
        DatabaseModule.ExecuteCommand(StringTable.CachedString901())
        DatabaseModule.ExecuteCommand(StringTable.CachedString902())
        DatabaseModule.ExecuteCommand(StringTable.CachedString903())
        DatabaseModule.ExecuteCommand(StringTable.CachedString904())
        DatabaseModule.ExecuteCommand(StringTable.CachedString905())
        DatabaseModule.ExecuteCommand(StringTable.CachedString906())
        DatabaseModule.ExecuteCommand(StringTable.CachedString907())

        InsertDefaultData()

    End Sub

    ''' <summary>
    ''' Runs fourteen fixed commands, then one final command built from runtime values.
    ''' </summary>
    Private Sub InsertDefaultData()
        Dim todayLiteral As String

        ' Built once, so all three places in the final command carry the same date.
        todayLiteral = StringTable.GetString309() & Format(Today, StringTable.GetString326()) & StringTable.CachedString908()

        DatabaseModule.ExecuteCommand(StringTable.CachedString909())

        DatabaseModule.ExecuteCommand(StringTable.CachedString910())

        DatabaseModule.ExecuteCommand(StringTable.CachedString911())

        DatabaseModule.ExecuteCommand(StringTable.CachedString912())

        DatabaseModule.ExecuteCommand(StringTable.CachedString913())

        DatabaseModule.ExecuteCommand(StringTable.CachedString914())


        DatabaseModule.ExecuteCommand(StringTable.CachedString915())

        DatabaseModule.ExecuteCommand(StringTable.CachedString916())

        DatabaseModule.ExecuteCommand(StringTable.CachedString917())

        DatabaseModule.ExecuteCommand(StringTable.CachedString918())

        DatabaseModule.ExecuteCommand(StringTable.CachedString919())

        DatabaseModule.ExecuteCommand(StringTable.CachedString920())

        DatabaseModule.ExecuteCommand(StringTable.CachedString921())

        DatabaseModule.ExecuteCommand(StringTable.CachedString922())

        ' Single quotes in CustomerName and UserName are doubled so each value stays inside its
        ' quoted literal: Ann's becomes Ann''s. The application version is appended through
        ' Version.ToString.
        DatabaseModule.ExecuteCommand(StringTable.CachedString923() & Replace(DatabaseModule.CustomerName, "'", "''") & StringTable.CachedString924() & Replace(DatabaseModule.UserName, "'", "''") & StringTable.CachedString925() & todayLiteral _
        & StringTable.CachedString926() & todayLiteral & StringTable.CachedString926() & todayLiteral & StringTable.CachedString927() _
        & My.Application.Info.Version.ToString() _
        & StringTable.CachedString928())

    End Sub
End Module
