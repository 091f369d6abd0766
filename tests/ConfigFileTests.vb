Public Class ConfigFileTests
    ''' <summary>
    ''' WriteValue renames its temporary file to GetString1475, so the settings file lives under
    ''' that name.
    ''' </summary>
    Private Function NewConfigFile(ParamArray lines As String()) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        DatabaseModule.ConfigFilePath = IO.Path.Combine(folder, StringTable.GetString1475())
        IO.File.WriteAllLines(DatabaseModule.ConfigFilePath, lines)
        Return DatabaseModule.ConfigFilePath
    End Function

    Private Function Entry(key As String, value As String) As String
        Return key & StringTable.CachedString853() & value
    End Function

    <Fact>
    Public Sub WriteValueReplacesTheKeyAndKeepsTheOtherLines()
        Dim path As String = NewConfigFile(Entry("First", "1"), Entry("Second", "2"))
        ConfigFile.WriteValue("second", "22")
        Assert.Equal({Entry("First", "1"), Entry("second", "22")}, IO.File.ReadAllLines(path))
        Assert.Equal("22", ConfigFile.ReadValue("Second"))
    End Sub

    <Fact>
    Public Sub WriteValueAppendsAMissingKey()
        Dim path As String = NewConfigFile(Entry("First", "1"))
        ConfigFile.WriteValue("Third", "3")
        Assert.Equal({Entry("First", "1"), Entry("Third", "3")}, IO.File.ReadAllLines(path))
    End Sub

    <Fact>
    Public Sub ReadValueGivesTheLastMatchAndEmptyForAMissingKey()
        NewConfigFile(Entry("Key", "old"), "no separator", Entry("Key", "new"))
        Assert.Equal("new", ConfigFile.ReadValue("key"))
        Assert.Equal(StringTable.GetString102(), ConfigFile.ReadValue("Missing"))
    End Sub
End Class
