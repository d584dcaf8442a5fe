Option Strict Off
Option Explicit On

Partial Public Class MLLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Loaders_Log_Ammunition_AuditRow
        Inherits Global.System.Data.DataRow
        
        Private tableLoaders_Log_Ammunition_Audit As Loaders_Log_Ammunition_AuditDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableLoaders_Log_Ammunition_Audit.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableLoaders_Log_Ammunition_Audit.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CFID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLoaders_Log_Ammunition_Audit.CFIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CFID' in table 'Loaders_Log_Ammunition_Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoaders_Log_Ammunition_Audit.CFIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dtc() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLoaders_Log_Ammunition_Audit.dtcColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtc' in table 'Loaders_Log_Ammunition_Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoaders_Log_Ammunition_Audit.dtcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLoaders_Log_Ammunition_Audit.qtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qty' in table 'Loaders_Log_Ammunition_Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoaders_Log_Ammunition_Audit.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ec() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoaders_Log_Ammunition_Audit.ecColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ec' in table 'Loaders_Log_Ammunition_Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoaders_Log_Ammunition_Audit.ecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ecpr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoaders_Log_Ammunition_Audit.ecprColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ecpr' in table 'Loaders_Log_Ammunition_Audit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoaders_Log_Ammunition_Audit.ecprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFIDNull() As Boolean
            Return Me.IsNull(Me.tableLoaders_Log_Ammunition_Audit.CFIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFIDNull()
            Me(Me.tableLoaders_Log_Ammunition_Audit.CFIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdtcNull() As Boolean
            Return Me.IsNull(Me.tableLoaders_Log_Ammunition_Audit.dtcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdtcNull()
            Me(Me.tableLoaders_Log_Ammunition_Audit.dtcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsqtyNull() As Boolean
            Return Me.IsNull(Me.tableLoaders_Log_Ammunition_Audit.qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetqtyNull()
            Me(Me.tableLoaders_Log_Ammunition_Audit.qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsecNull() As Boolean
            Return Me.IsNull(Me.tableLoaders_Log_Ammunition_Audit.ecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetecNull()
            Me(Me.tableLoaders_Log_Ammunition_Audit.ecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsecprNull() As Boolean
            Return Me.IsNull(Me.tableLoaders_Log_Ammunition_Audit.ecprColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetecprNull()
            Me(Me.tableLoaders_Log_Ammunition_Audit.ecprColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Config_List_Data_SGRow
        Inherits Global.System.Data.DataRow
        
        Private tableConfig_List_Data_SG As Config_List_Data_SGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_List_Data_SG = CType(Me.Table,Config_List_Data_SGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableConfig_List_Data_SG.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLNID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.CLNIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLNID' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.CLNIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.ATIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATID' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.ATIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.CALIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALID' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.CALIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.PRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRID' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.PRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.CAIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAID' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.CAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.SWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SW' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.SWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.SSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bushing() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.BushingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bushing' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.BushingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WAD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.WADColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAD' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.WADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.SCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCL' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.SCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Source() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.SourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Source' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SW1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.SW1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SW1' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.SW1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LTID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.LTIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LTID' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.LTIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SW_t() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.SW_tColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SW_t' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.SW_tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.GIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GID' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.GIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IsPersonal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.IsPersonalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPersonal' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.IsPersonalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BushingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.BushingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BushingID' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.BushingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChargeBarID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_List_Data_SG.ChargeBarIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChargeBarID' in table 'Config_List_Data_SG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_List_Data_SG.ChargeBarIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCLNIDNull() As Boolean
            Return Me.IsNull(Me.tableConfig_List_Data_SG.CLNIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCLNIDNull()
            Me(Me.tableConfig_List_Data_SG.CLNIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsATIDNull() As Boolean
            Return Me.IsNull(Me.tableConfig_List_Data_SG.ATIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetATIDNull()
            Me(Me.tableConfig_List_Data_SG.ATIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCALIDNull() As Boolean
            Return Me.IsNull(Me.tableConfig_List_Data_SG.CALIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCALIDNull()
            Me(Me.tableConfig_List_Data_SG.CALIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRIDNull() As Boolean
            Return Me.IsNull(Me.tableConfig_List_Data_SG.PRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRIDNull()
            Me(Me.tableConfig_List_Data_SG.PRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCAIDNull() As Boolean
            Return Me.IsNull(Me.tableConfig_List_Data_SG.CAIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCAIDNull()
            Me(Me.tableConfig_List_Data_SG.CAIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSWNull() As Boolean
            Return Me.IsNull(Me.tableConfig_List_Data_SG.SWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSWNull()
            Me(Me.tableConfig_List_Data_SG.SWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSSNull() As Boolean
            Return Me.IsNull(Me.tableConfig_List_Data_SG.SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSSNull()
            Me(Me.tableConfig_List_Data_SG.SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBushingNull() As Boolean
            Return Me.IsNull(Me.tableConfig_List_Data_SG.BushingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBushingNull()
            Me(Me.tableConfig_List_Data_SG.BushingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWADNull() As Boolean
            Return Me.IsNull(Me.tableConfig_List_Data_SG.WADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWADNull()
            Me(Me.tableConfig_List_Data_SG.WADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSCLNull() As Boolean
            Return Me.IsNull(Me.tableConfig_List_Data_SG.SCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSCLNull()
            Me(Me.tableConfig_List_Data_SG.SCLColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
