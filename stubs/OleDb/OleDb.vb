' Stand-in for the System.Data.OleDb types (the Jet OLE DB provider) that the table adapters in
' MLLDataSetTableAdapters call, for Mono, which does not implement them. Only the members the
' adapters call; each hands on to System.Data.Odbc and the Access ODBC driver stand-in
' (stubs/odbc), so the adapters reach the same MLL.mdb as BSDatabase.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
    End Enum

    Public Class OleDbConnection
        Friend ReadOnly Odbc As New Global.System.Data.Odbc.OdbcConnection
        Private _ConnectionString As String

        ''' <summary>
        ''' The Jet connection string. Its Data Source, with |DataDirectory| resolved as the program
        ''' sets it (the program's folder unless set), becomes the Access driver's dbq.
        ''' </summary>
        Public Property ConnectionString() As String
            Get
                Return _ConnectionString
            End Get
            Set(ByVal value As String)
                _ConnectionString = value
                Dim Builder As New Global.System.Data.Common.DbConnectionStringBuilder With {.ConnectionString = value}
                Dim sDataDirectory As String = If(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), AppDomain.CurrentDomain.BaseDirectory)
                Odbc.ConnectionString = "Driver={Microsoft Access Driver (*.mdb)};dbq=" &
                    CStr(Builder("Data Source")).Replace("|DataDirectory|", sDataDirectory.TrimEnd("\"c, "/"c))
            End Set
        End Property
    End Class

    Public Class OleDbParameter
        Public Property Value() As Object

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection() As OleDbConnection
        Public Property CommandText() As String
        Public Property CommandType() As Global.System.Data.CommandType
        Public ReadOnly Property Parameters() As New List(Of OleDbParameter)
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly Odbc As New Global.System.Data.Odbc.OdbcDataAdapter

        Public Property SelectCommand() As OleDbCommand
        Public Property InsertCommand() As OleDbCommand
        Public Property UpdateCommand() As OleDbCommand
        Public Property DeleteCommand() As OleDbCommand

        Public ReadOnly Property TableMappings() As Global.System.Data.Common.DataTableMappingCollection
            Get
                Return Odbc.TableMappings
            End Get
        End Property

        ''' <summary>
        ''' Runs SelectCommand through ODBC, its parameters bound by position as Jet binds them: each
        ''' named marker such as @CID becomes the ODBC marker ?.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim sSQL As String = Global.System.Text.RegularExpressions.Regex.Replace(SelectCommand.CommandText, "@\w+", "?")
            Dim Command As New Global.System.Data.Odbc.OdbcCommand(sSQL, SelectCommand.Connection.Odbc)
            For Each Parameter As OleDbParameter In SelectCommand.Parameters
                Command.Parameters.AddWithValue("?", Parameter.Value)
            Next
            Odbc.SelectCommand = Command
            Return Odbc.Fill(dataTable)
        End Function
    End Class

End Namespace
