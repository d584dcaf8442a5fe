''' <summary>
''' Checks the line format that LogError writes, and that ViewSizeSettings reads back through ByRef
''' arguments the height, width and position each Save method stored.
''' </summary>
Public Class LogAndViewTests

    <Fact>
    Public Sub LogError_AppendsOneLineWithClassFunctionNumberAndMessage()
        ' GetTempFileName creates the file empty, so the log holds only the two lines written
        ' here.
        Dim sLog As String = Path.GetTempFileName()
        Dim sOldLog As String = GlobalVars.MyLogFile
        GlobalVars.MyLogFile = sLog
        Try
            LogError("LoadersClass.Test", "Func", 13, "Type mismatch")
            LogError("LoadersClass.Test", "Func", 5, "Second")
        Finally
            ' Restoring in Finally keeps later tests writing to their own log even if LogError
            ' throws.
            GlobalVars.MyLogFile = sOldLog
        End Try
        Assert.Equal({"LoadersClass.Test.Func::13::Type mismatch", "LoadersClass.Test.Func::5::Second"}, File.ReadAllLines(sLog))
    End Sub

    <Fact>
    Public Sub ViewSizeSettings_LoadReadsBackWhatSaveStored()
        Dim Views As New ViewSizeSettings
        Dim Height As Long, Width As Long, Location As Point
        ' Save takes height, width, x and y, and Load returns x and y as one Point.
        Views.SaveView_Configuration_Shotgun_Sheet(600, 800, 10, 20)
        Views.LoadView_Configuration_Shotgun_Sheet(Height, Width, Location)
        Assert.Equal({600L, 800L}, {Height, Width})
        Assert.Equal(New Point(10, 20), Location)
        Views.SaveView_Configuration_Sheet(601, 801, 11, 21)
        Views.LoadView_Configuration_Sheet(Height, Width, Location)
        Assert.Equal({601L, 801L}, {Height, Width})
        Assert.Equal(New Point(11, 21), Location)
        Views.SaveBushings_Powder_List(602, 802, 12, 22)
        Views.LoadBushings_Powder_List(Height, Width, Location)
        Assert.Equal({602L, 802L}, {Height, Width})
        Assert.Equal(New Point(12, 22), Location)
        Views.SaveBushings_Shot_List(603, 803, 13, 23)
        Views.LoadBushings_Shot_List(Height, Width, Location)
        Assert.Equal({603L, 803L}, {Height, Width})
        Assert.Equal(New Point(13, 23), Location)
    End Sub

End Class
