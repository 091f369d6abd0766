Imports App.Strings

Module SchemaInstaller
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

    Private Sub InsertDefaultData()
        Dim as_biro As String

        as_biro = StringTable.GetString309() & Format(Today, StringTable.GetString326()) & StringTable.CachedString908()

        DatabaseModule.SharedSetting = StringTable.CachedString909()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString910()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString911()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString912()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString913()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString914()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)


        DatabaseModule.SharedSetting = StringTable.CachedString915()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString916()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString917()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString918()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString919()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString920()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString921()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString922()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

        DatabaseModule.SharedSetting = StringTable.CachedString923() & Replace(DatabaseModule.CustomerName, "'", "''") & StringTable.CachedString924() & Replace(DatabaseModule.UserName, "'", "''") & StringTable.CachedString925() & as_biro _
        & StringTable.CachedString926() & as_biro & StringTable.CachedString926() & as_biro & StringTable.CachedString927() _
        & My.Application.Info.Version.ToString() _
        & StringTable.CachedString928()
        DatabaseModule.ExecuteCommand(DatabaseModule.SharedSetting)

    End Sub
End Module
