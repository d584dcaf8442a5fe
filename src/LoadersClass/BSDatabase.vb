' Runs SQL against an Access .mdb file over ODBC, with the file path made from
' APPLICATION_PATH_DATA and the configured default database name. ConnExec and GetData each call
' ConnectDB to put a newly opened connection in the shared Conn field, run one statement, and then
' close and clear Conn in Finally. Errors are written to MyLogFile instead of being thrown.
Option Explicit On

Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Odbc

Namespace LoadersClass

Public Class BSDatabase

    ''' <summary>
    ''' Every call to ConnectDB replaces this connection, so one call must finish before the next
    ''' one starts.
    ''' </summary>
    Public Conn As OdbcConnection

    Sub New()

    End Sub

    Public Function sConnect() As String
        Dim sConn As String = ""

        Dim AppConfig As New BSAppConfig

        sConn = "Driver={Microsoft Access Driver (*.mdb)};dbq=" &
                APPLICATION_PATH_DATA & "\" & AppConfig.DefaultDBName & ";Pwd=YOUR_DB_PASSWORD"

        Return sConn
    End Function

    Public Sub ConnectDB()
        Try
            Conn = New OdbcConnection(sConnect)
            Conn.Open()
        Catch ex As Exception
            Dim MyFileSystem As New BSFileSystem
            ' Log entries follow the pattern "MLL.BSDatabase.<method>::<Err.Number>::<message>".
            Dim sError As String = "MLL.BSDatabase.ConnectDB::" & Err.Number & "::" & ex.Message.ToString
            MyFileSystem.LogFile(MyLogFile, sError)
        End Try

    End Sub

    Public Sub CloseDB()
        Try
            Conn.Close()
            Conn = Nothing
        Catch ex As Exception
            Dim MyFileSystem As New BSFileSystem
            Dim sError As String = "MLL.BSDatabase.CloseDB::" & Err.Number & "::" & ex.Message.ToString
            MyFileSystem.LogFile(MyLogFile, sError)
        End Try

    End Sub

    'Exec action query against Access
    Public Sub ConnExec(ByVal strSQL As String)
        Try
            ' If the connect fails, ConnectDB only logs the error, so the command below throws and
            ' the Catch here logs it.
            Call ConnectDB()
            Dim objCmd As New OdbcCommand
            objCmd.Connection = Conn
            objCmd.CommandText = strSQL
            objCmd.ExecuteNonQuery()
            objCmd.Connection.Close()
            objCmd = Nothing
            Conn = Nothing
        Catch ex As Exception
            Dim MyFileSystem As New BSFileSystem
            Dim sError As String = "MLL.BSDatabase.ConnExec::" & Err.Number & "::" & ex.Message.ToString
            MyFileSystem.LogFile(MyLogFile, sError)
            ' The failing SQL is logged after the error so the statement can be run again.
            MyFileSystem.LogFile(MyLogFile, "ConnExec.strSQL=" & strSQL)
        Finally
            If Conn IsNot Nothing Then Conn.Close()
            Conn = Nothing
        End Try


    End Sub

    Public Function GetData(ByVal SQL As String) As DataTable
        Dim Table As New DataTable
        Try
            ' The invariant culture means sorting and comparing in the table do not depend on the
            ' machine's regional settings.
            Table.Locale = System.Globalization.CultureInfo.InvariantCulture
            Call ConnectDB()

            Dim cmd As New OdbcCommand(SQL, Conn)
            Dim Adapter As New OdbcDataAdapter
            Adapter.SelectCommand = cmd
            Adapter.Fill(Table)

        Catch ex As Exception
            Dim MyFileSystem As New BSFileSystem
            Dim sError As String = "MLL.BSDatabase.GetData::" & Err.Number & "::" & ex.Message.ToString & "" & vbLf & "SQL STATEMENT: " & SQL
            MyFileSystem.LogFile(MyLogFile, "GetData.SQL=" & SQL)
            MyFileSystem.LogFile(MyLogFile, sError)
        Finally
            If Conn IsNot Nothing Then Conn.Close()
            Conn = Nothing
        End Try
        ' If an error occurs, the table may be empty or only partly filled.
        Return Table
    End Function


End Class

End Namespace
