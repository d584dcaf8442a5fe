Namespace LoadersClass
''' <summary>
''' Paths the program works with, set when the module is first used, and the helpers that every
''' class in LoadersClass calls unqualified.
''' </summary>
Public Module GlobalVars
    Public APPLICATION_PATH As String = Application.StartupPath
    ' The data folder holds MLL.mdb.
    Public APPLICATION_PATH_DATA As String = APPLICATION_PATH & "\Data"
    Public MyLogFile As String = APPLICATION_PATH & "\DalvaRel.log"

    ''' <summary>
    ''' Writes one "class.function::number::message" line to MyLogFile.
    ''' </summary>
    Public Sub LogError(ByVal sClass As String, ByVal sFunc As String, ByVal errNumber As Long, ByVal sMessage As String)
        Dim MyFileSystem As New BSFileSystem
        MyFileSystem.LogFile(MyLogFile, sClass & "." & sFunc & "::" & errNumber & "::" & sMessage)
    End Sub

    ''' <summary>
    ''' Formats a number as text with two decimals, so "12.5" gives "12.50".
    ''' </summary>
    Public Function ConvToNum(ByVal sValue As String) As String
        Return Format(CDbl(sValue), "0.00")
    End Function
End Module
End Namespace
