Imports System.Configuration

Public Class StartTests

    ''' <summary>
    ''' Opens a .config file by path and returns its appSettings, so values are read from disk
    ''' rather than from the running process's loaded settings.
    ''' </summary>
    Private Shared Function AppSettings(ByVal sConfigFile As String) As KeyValueConfigurationCollection
        Dim Map As New ExeConfigurationFileMap With {.ExeConfigFilename = sConfigFile}
        Return ConfigurationManager.OpenMappedExeConfiguration(Map, ConfigurationUserLevel.None).AppSettings.Settings
    End Function

    <Fact>
    Public Sub Start_RecordsTheProgramsDetailsInItsConfig()
        Dim sExe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DalvaRel.exe")
        ' Runs the built program under mono on a virtual display from xvfb-run, ended by timeout
        ' after 10 seconds; its Startup handler records the details.
        Dim Info As New ProcessStartInfo("xvfb-run", "-a timeout 10 mono """ & sExe & """") With {.UseShellExecute = False}
        ' MONO_IOMAP=all lets mono resolve the backslash paths the program builds.
        Info.EnvironmentVariables("MONO_IOMAP") = "all"
        Using Run As Process = Process.Start(Info)
            ' Waiting for exit ensures the config is written before it is read.
            Run.WaitForExit()
        End Using
        Dim Settings = AppSettings(sExe & ".config")
        Assert.Equal("1.0.0", Settings("Version").Value)
        Assert.Equal("DalvaRel", Settings("AppName").Value)
        Assert.Equal(sExe, Settings("AppEXE").Value)
        Assert.Equal(Path.GetDirectoryName(sExe), Settings("Path").Value)
        ' Paths are joined with "\" onto the program's folder, as GlobalVars builds them.
        Assert.Equal(Path.GetDirectoryName(sExe) & "\DalvaRel.log", Settings("LogPath").Value)
        Assert.Equal(Path.GetDirectoryName(sExe) & "\Data\MLL.mdb", Settings("DataBase").Value)
    End Sub

    <Fact>
    Public Sub AppConfig_AddsUpdatesAndRemovesAKeyBesideTheAppDetails()
        Dim AppConfig As New BSAppConfig
        ' This is the test host's own config file, which BSAppConfig writes to within this
        ' process.
        Dim sConfigFile As String = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile
        AppConfig.UpDateAppDetails()
        AppConfig.SaveAppSetting("TestKey", "one")
        Assert.Equal("one", AppSettings(sConfigFile)("TestKey").Value)
        AppConfig.UpdateAppSetting("TestKey", "two")
        Assert.Equal("two", AppSettings(sConfigFile)("TestKey").Value)
        AppConfig.RemoveAppSetting("TestKey")
        Assert.Null(AppSettings(sConfigFile)("TestKey"))
        ' LogPath records MyLogFile as it stood when UpDateAppDetails ran.
        Assert.Equal(GlobalVars.MyLogFile, AppSettings(sConfigFile)("LogPath").Value)
    End Sub

End Class
