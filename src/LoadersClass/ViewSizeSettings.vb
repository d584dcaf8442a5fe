' Saves and restores the size and screen position of four views through string entries in
' My.Settings. Each view has a Save method that stores height, width, x and y as text and writes
' the settings at once. Its Load method parses those same keys back into ByRef arguments. Load
' only overwrites a caller's values when both strings of a pair are non-empty, so callers pass in
' the form's current size and location and keep them when nothing has been saved yet.
Namespace LoadersClass
Public Class ViewSizeSettings

    ''' <summary>
    ''' Size and location are checked separately: a stored width and height with blank X and Y still
    ''' set the size and leave location as passed in. A non-numeric entry makes CLng or CInt throw,
    ''' since nothing here catches it.
    ''' </summary>
    Sub LoadView_Configuration_Shotgun_Sheet(ByRef height As Long, ByRef width As Long, ByRef location As Point)
        ' Both strings must be non-empty; a width stored without a height is ignored.
        If My.Settings.View_Configuration_Shotgun_Sheet_Width.Length > 0 And My.Settings.View_Configuration_Shotgun_Sheet_Height.Length > 0 Then
            height = CLng(My.Settings.View_Configuration_Shotgun_Sheet_Height)
            width = CLng(My.Settings.View_Configuration_Shotgun_Sheet_Width)
        End If
        If My.Settings.View_Configuration_Shotgun_Sheet_X.Length > 0 And My.Settings.View_Configuration_Shotgun_Sheet_Y.Length > 0 Then
            ' X and Y go through CInt because Point takes Integer; a value such as 3000000000 fits
            ' the Long parameters of the Save method but overflows here.
            location = New Point(CInt(My.Settings.View_Configuration_Shotgun_Sheet_X), CInt(My.Settings.View_Configuration_Shotgun_Sheet_Y))
        End If
    End Sub

    ''' <summary>
    ''' Values are stored as text, so a height of 600 becomes "600", and Save() writes them out on
    ''' every call rather than at exit.
    ''' </summary>
    Sub SaveView_Configuration_Shotgun_Sheet(ByVal height As Long, ByVal width As Long, ByVal x As Long, ByVal y As Long)
        My.Settings.View_Configuration_Shotgun_Sheet_Height = CStr(height)
        My.Settings.View_Configuration_Shotgun_Sheet_Width = CStr(width)
        My.Settings.View_Configuration_Shotgun_Sheet_X = CStr(x)
        My.Settings.View_Configuration_Shotgun_Sheet_Y = CStr(y)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same pattern on its own four keys; LoadView_Configuration_Sheet reads exactly these back.
    ''' </summary>
    Sub SaveView_Configuration_Sheet(ByVal height As Long, ByVal width As Long, ByVal x As Long, ByVal y As Long)
        My.Settings.View_Configuration_Sheet_Height = CStr(height)
        My.Settings.View_Configuration_Sheet_Width = CStr(width)
        My.Settings.View_Configuration_Sheet_X = CStr(x)
        My.Settings.View_Configuration_Sheet_Y = CStr(y)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Mirror of SaveView_Configuration_Sheet, so a closed view reopens at its last saved bounds.
    ''' </summary>
    Sub LoadView_Configuration_Sheet(ByRef height As Long, ByRef width As Long, ByRef location As Point)
        If My.Settings.View_Configuration_Sheet_Width.Length > 0 And My.Settings.View_Configuration_Sheet_Height.Length > 0 Then
            height = CLng(My.Settings.View_Configuration_Sheet_Height)
            width = CLng(My.Settings.View_Configuration_Sheet_Width)
        End If
        If My.Settings.View_Configuration_Sheet_X.Length > 0 And My.Settings.View_Configuration_Sheet_Y.Length > 0 Then
            location = New Point(CInt(My.Settings.View_Configuration_Sheet_X), CInt(My.Settings.View_Configuration_Sheet_Y))
        End If
    End Sub

    ''' <summary>
    ''' Writes the View_Bushings_Powder_List keys that LoadBushings_Powder_List reads.
    ''' </summary>
    Sub SaveBushings_Powder_List(ByVal height As Long, ByVal width As Long, ByVal x As Long, ByVal y As Long)
        My.Settings.View_Bushings_Powder_List_Height = CStr(height)
        My.Settings.View_Bushings_Powder_List_Width = CStr(width)
        My.Settings.View_Bushings_Powder_List_X = CStr(x)
        My.Settings.View_Bushings_Powder_List_Y = CStr(y)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same rules as the other loaders: each pair is applied only when both of its strings are
    ''' non-empty.
    ''' </summary>
    Sub LoadBushings_Powder_List(ByRef height As Long, ByRef width As Long, ByRef location As Point)
        If My.Settings.View_Bushings_Powder_List_Width.Length > 0 And My.Settings.View_Bushings_Powder_List_Height.Length > 0 Then
            height = CLng(My.Settings.View_Bushings_Powder_List_Height)
            width = CLng(My.Settings.View_Bushings_Powder_List_Width)
        End If
        If My.Settings.View_Bushings_Powder_List_X.Length > 0 And My.Settings.View_Bushings_Powder_List_Y.Length > 0 Then
            location = New Point(CInt(My.Settings.View_Bushings_Powder_List_X), CInt(My.Settings.View_Bushings_Powder_List_Y))
        End If
    End Sub

    ''' <summary>
    ''' Writes the View_Bushings_Shot_List keys that LoadBushings_Shot_List reads.
    ''' </summary>
    Sub SaveBushings_Shot_List(ByVal height As Long, ByVal width As Long, ByVal x As Long, ByVal y As Long)
        My.Settings.View_Bushings_Shot_List_Height = CStr(height)
        My.Settings.View_Bushings_Shot_List_Width = CStr(width)
        My.Settings.View_Bushings_Shot_List_X = CStr(x)
        My.Settings.View_Bushings_Shot_List_Y = CStr(y)
        My.Settings.Save()
    End Sub

    Sub LoadBushings_Shot_List(ByRef height As Long, ByRef width As Long, ByRef location As Point)
        If My.Settings.View_Bushings_Shot_List_Width.Length > 0 And My.Settings.View_Bushings_Shot_List_Height.Length > 0 Then
            height = CLng(My.Settings.View_Bushings_Shot_List_Height)
            width = CLng(My.Settings.View_Bushings_Shot_List_Width)
        End If
        If My.Settings.View_Bushings_Shot_List_X.Length > 0 And My.Settings.View_Bushings_Shot_List_Y.Length > 0 Then
            ' For example, a saved X of "120" and Y of "40" give Point(120, 40), while an empty Y
            ' leaves location unchanged.
            location = New Point(CInt(My.Settings.View_Bushings_Shot_List_X), CInt(My.Settings.View_Bushings_Shot_List_Y))
        End If
    End Sub

End Class
End Namespace
