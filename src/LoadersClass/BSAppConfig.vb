' Keeps the executable's appSettings in step with the running application by opening the config
' file at the level held in DefaultUserConfig, changing keys, and reading them back. Every update
' removes the key and then adds it again. Failures in either step are written to the shared log
' file instead of being thrown. UpDateAppDetails drives the whole path, pushing version, name,
' paths and the database location into the file on each call.
Imports System.Configuration

Namespace LoadersClass
Public Class BSAppConfig
    ''' <summary>
    ''' Only a file name; UpDateAppDetails joins it to the data folder, so a data folder D gives
    ''' D\MLL.mdb.
    ''' </summary>
    Private _DefaultDBName As String = "MLL.mdb"

    ''' <summary>
    ''' Left unset it holds ConfigurationUserLevel.None, so both writers open the executable's own
    ''' config file rather than a per-user one.
    ''' </summary>
    Private _DefaultUserConfig As ConfigurationUserLevel

    Public Property DefaultDBName() As String
        Get
            DefaultDBName = _DefaultDBName
        End Get
        Set(value As String)
            _DefaultDBName = value
        End Set
    End Property

    Public Property DefaultUserConfig() As ConfigurationUserLevel
        Get
            DefaultUserConfig = _DefaultUserConfig
        End Get
        Set(value As ConfigurationUserLevel)
            _DefaultUserConfig = value
        End Set
    End Property

    Public Sub RemoveAppSetting(sKey As String)
        Try
            'To remove from Application Config settings in Debug mode in Visual Studio
            ' - go to your project Settings and correct / remove the value.
            Dim myConfig As Configuration = ConfigurationManager.OpenExeConfiguration(DefaultUserConfig)
            ' Saving when no key was removed makes Mono rewrite the file without its appSettings.
            If myConfig.AppSettings.Settings(sKey) IsNot Nothing Then
                myConfig.AppSettings.Settings.Remove(sKey)
                myConfig.Save(ConfigurationSaveMode.Minimal)
            End If
        Catch ex As Exception
            Dim myErr As String
            ' The message takes the form class.method::number::message, so each log line shows
            ' which routine failed.
            myErr = "BSAppConfig" & "." & "RemoveAppSetting" & "::" & Err.Number & "::" & ex.Message.ToString
            Dim app As New BSFileSystem
            app.LogFile(GlobalVars.MyLogFile, myErr)
        End Try
    End Sub

    Public Sub SaveAppSetting(sKey As String, sValue As String)
        Try
            Dim myConfig As Configuration = ConfigurationManager.OpenExeConfiguration(DefaultUserConfig)
            ' Add on a key that already exists appends the new value after a comma instead of
            ' replacing it, which is why UpdateAppSetting removes the key first.
            myConfig.AppSettings.Settings.Add(sKey, sValue)
            myConfig.Save(ConfigurationSaveMode.Minimal)

            'Need to refresh the app.config file first
            ConfigurationManager.RefreshSection("appSettings")
        Catch ex As Exception
            Dim myErr As String
            myErr = "BSAppConfig" & "." & "SaveAppSetting" & "::" & Err.Number & "::" & ex.Message.ToString
            Dim app As New BSFileSystem
            app.LogFile(GlobalVars.MyLogFile, myErr)
        End Try
    End Sub

    Public Function GetAppSetting(sKey As String) As String
        Dim strResult As String = ""
        ' Reads the cached appSettings section, so a new value is only seen after SaveAppSetting's
        ' RefreshSection; a missing key returns Nothing, not the empty string set above.
        strResult = ConfigurationManager.AppSettings.Item(sKey)
        GetAppSetting = strResult
    End Function

    Public Sub UpdateAppSetting(sKey As String, sValue As String)
        ' Both calls swallow their own errors, so if the add fails the key can be left removed.
        RemoveAppSetting(sKey)
        SaveAppSetting(sKey, sValue)
    End Sub

    Public Sub UpDateAppDetails()
        Dim strIsDisabled As String = GetAppSetting("appname")
        UpdateAppSetting("Version", Application.ProductVersion)
        ' Reading back straight after the update works only because SaveAppSetting refreshed the
        ' section.
        Dim Version As String = GetAppSetting("Version")
        UpdateAppSetting("AppName", Application.ProductName)
        UpdateAppSetting("AppEXE", Application.ExecutablePath)
        UpdateAppSetting("Path", GlobalVars.APPLICATION_PATH)
        UpdateAppSetting("LogPath", GlobalVars.MyLogFile)
        UpdateAppSetting("DataBase", GlobalVars.APPLICATION_PATH_DATA & "\" & DefaultDBName)
    End Sub

End Class
End Namespace
