Namespace LoadersClass
Public Class BSFileSystem

    ''' <summary>
    ''' Appends the text as one line to the log file, creating the file when it is missing.
    ''' </summary>
    Public Sub LogFile(ByVal sFile As String, ByVal sText As String)
        System.IO.File.AppendAllText(sFile, sText & Environment.NewLine)
    End Sub

    Public Sub DeleteFile(ByVal sPath As String)
        If System.IO.File.Exists(sPath) Then System.IO.File.Delete(sPath)
    End Sub

    Public Sub OutPutToFile(ByVal sPath As String, ByVal sText As String)
        System.IO.File.AppendAllText(sPath, sText)
    End Sub

End Class
End Namespace
