Imports System.IO

''' <summary>Job 9: the Updater's public INI calls.</summary>
Public Class IniTests
    ''' <summary>
    ''' xUnit makes a new class instance for each fact, so every test gets its own random file,
    ''' which does not exist until the first write.
    ''' </summary>
    Private ReadOnly iniFile As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".ini")

    <Fact>
    Public Sub WrittenValuesReadBackAndMissingOnesGiveTheDefault()
        ' Nothing has been written yet, so the file is missing and the default comes back.
        Assert.Equal("none", Updater.INI_ReadValueFromFile("Server", "Host", "none", iniFile))
        Assert.True(Updater.INI_WriteValueToFile("Server", "Host", "127.0.0.1", iniFile))
        Assert.True(Updater.INI_WriteValueToFile("Server", "Port", "8000", iniFile))
        ' The same key in a second section must stay apart from Server's Host.
        Assert.True(Updater.INI_WriteValueToFile("Client", "Host", "local", iniFile))

        Assert.Equal("127.0.0.1", Updater.INI_ReadValueFromFile("Server", "Host", "none", iniFile))
        ' A lower-case section and an upper-case key still match, because matching ignores case.
        Assert.Equal("8000", Updater.INI_ReadValueFromFile("server", "PORT", "none", iniFile))
        Assert.Equal("local", Updater.INI_ReadValueFromFile("Client", "Host", "none", iniFile))
        ' A missing key in an existing section and a missing section both give the default.
        Assert.Equal("none", Updater.INI_ReadValueFromFile("Client", "Port", "none", iniFile))
        Assert.Equal("none", Updater.INI_ReadValueFromFile("Proxy", "Host", "none", iniFile))
    End Sub

    <Fact>
    Public Sub WritingAKeyAgainReplacesOnlyItsValue()
        Updater.INI_WriteValueToFile("Server", "Host", "old", iniFile)
        Updater.INI_WriteValueToFile("Server", "Port", "8000", iniFile)
        Updater.INI_WriteValueToFile("Client", "Host", "local", iniFile)
        Assert.True(Updater.INI_WriteValueToFile("Server", "Host", "new", iniFile))

        Assert.Equal("new", Updater.INI_ReadValueFromFile("Server", "Host", "none", iniFile))
        Assert.Equal("8000", Updater.INI_ReadValueFromFile("Server", "Port", "none", iniFile))
        Assert.Equal("local", Updater.INI_ReadValueFromFile("Client", "Host", "none", iniFile))
        ' The first write appended [Server] and Host, Port went in after Host, and [Client] was
        ' appended at the end. Rewriting Host changes that line in place, so the order stays the
        ' same.
        Assert.Equal({"[Server]", "Host=new", "Port=8000", "[Client]", "Host=local"}, File.ReadAllLines(iniFile))
    End Sub

    <Fact>
    Public Sub WritingWhereNoFileCanBeMadeFails()
        ' The path runs through folders that do not exist, so writing throws, and the call reports
        ' failure.
        Assert.False(Updater.INI_WriteValueToFile("Server", "Host", "x", Path.Combine(iniFile, "missing", "a.ini")))
    End Sub
End Class
