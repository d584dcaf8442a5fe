Option Strict Off
Option Explicit On

Partial Public Class MLLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Config_List_Powder_Data_NSG_ViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_List_Powder_Data_NSG_ViewRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCLNID As Global.System.Data.DataColumn
        
        Private columnPID As Global.System.Data.DataColumn
        
        Private columnPowder_Name As Global.System.Data.DataColumn
        
        Private columnLoad_Min As Global.System.Data.DataColumn
        
        Private columnLoad_Mid As Global.System.Data.DataColumn
        
        Private columnLoad_Max As Global.System.Data.DataColumn
        
        Private columnFPS_Min As Global.System.Data.DataColumn
        
        Private columnFPS_MID As Global.System.Data.DataColumn
        
        Private columnFPS_Max As Global.System.Data.DataColumn
        
        Private columnCUPS_Min As Global.System.Data.DataColumn
        
        Private columnCUPS_Mid As Global.System.Data.DataColumn
        
        Private columnCUPS_Max As Global.System.Data.DataColumn
        
        Private columnIsPref As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddConfig_List_Powder_Data_NSG_ViewRow(ByVal CLNID As Integer, ByVal PID As Integer, ByVal Powder_Name As String, ByVal Load_Min As Double, ByVal Load_Mid As Double, ByVal Load_Max As Double, ByVal FPS_Min As Double, ByVal FPS_MID As Double, ByVal FPS_Max As Double, ByVal CUPS_Min As Double, ByVal CUPS_Mid As Double, ByVal CUPS_Max As Double, ByVal IsPref As Integer) As Config_List_Powder_Data_NSG_ViewRow
            Dim rowConfig_List_Powder_Data_NSG_ViewRow As Config_List_Powder_Data_NSG_ViewRow = CType(Me.NewRow,Config_List_Powder_Data_NSG_ViewRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CLNID, PID, Powder_Name, Load_Min, Load_Mid, Load_Max, FPS_Min, FPS_MID, FPS_Max, CUPS_Min, CUPS_Mid, CUPS_Max, IsPref}
            rowConfig_List_Powder_Data_NSG_ViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_List_Powder_Data_NSG_ViewRow)
            Return rowConfig_List_Powder_Data_NSG_ViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_List_Powder_Data_NSG_ViewDataTable = CType(MyBase.Clone,Config_List_Powder_Data_NSG_ViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_List_Powder_Data_NSG_ViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCLNID = MyBase.Columns("CLNID")
            Me.columnPID = MyBase.Columns("PID")
            Me.columnPowder_Name = MyBase.Columns("Powder_Name")
            Me.columnLoad_Min = MyBase.Columns("Load_Min")
            Me.columnLoad_Mid = MyBase.Columns("Load_Mid")
            Me.columnLoad_Max = MyBase.Columns("Load_Max")
            Me.columnFPS_Min = MyBase.Columns("FPS_Min")
            Me.columnFPS_MID = MyBase.Columns("FPS_MID")
            Me.columnFPS_Max = MyBase.Columns("FPS_Max")
            Me.columnCUPS_Min = MyBase.Columns("CUPS_Min")
            Me.columnCUPS_Mid = MyBase.Columns("CUPS_Mid")
            Me.columnCUPS_Max = MyBase.Columns("CUPS_Max")
            Me.columnIsPref = MyBase.Columns("IsPref")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCLNID = New Global.System.Data.DataColumn("CLNID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLNID)
            Me.columnPID = New Global.System.Data.DataColumn("PID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPID)
            Me.columnPowder_Name = New Global.System.Data.DataColumn("Powder_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPowder_Name)
            Me.columnLoad_Min = New Global.System.Data.DataColumn("Load_Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad_Min)
            Me.columnLoad_Mid = New Global.System.Data.DataColumn("Load_Mid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad_Mid)
            Me.columnLoad_Max = New Global.System.Data.DataColumn("Load_Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad_Max)
            Me.columnFPS_Min = New Global.System.Data.DataColumn("FPS_Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPS_Min)
            Me.columnFPS_MID = New Global.System.Data.DataColumn("FPS_MID", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPS_MID)
            Me.columnFPS_Max = New Global.System.Data.DataColumn("FPS_Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPS_Max)
            Me.columnCUPS_Min = New Global.System.Data.DataColumn("CUPS_Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUPS_Min)
            Me.columnCUPS_Mid = New Global.System.Data.DataColumn("CUPS_Mid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUPS_Mid)
            Me.columnCUPS_Max = New Global.System.Data.DataColumn("CUPS_Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUPS_Max)
            Me.columnIsPref = New Global.System.Data.DataColumn("IsPref", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPref)
            Me.columnID.AutoIncrement = true
            Me.columnPowder_Name.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewConfig_List_Powder_Data_NSG_ViewRow() As Config_List_Powder_Data_NSG_ViewRow
            Return CType(Me.NewRow,Config_List_Powder_Data_NSG_ViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_List_Powder_Data_NSG_ViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_List_Powder_Data_NSG_ViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Config_List_Powder_Data_NSG_ViewRowChangedEvent) Is Nothing) Then
                RaiseEvent Config_List_Powder_Data_NSG_ViewRowChanged(Me, New Config_List_Powder_Data_NSG_ViewRowChangeEvent(CType(e.Row,Config_List_Powder_Data_NSG_ViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Config_List_Powder_Data_NSG_ViewRowChangingEvent) Is Nothing) Then
                RaiseEvent Config_List_Powder_Data_NSG_ViewRowChanging(Me, New Config_List_Powder_Data_NSG_ViewRowChangeEvent(CType(e.Row,Config_List_Powder_Data_NSG_ViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Config_List_Powder_Data_NSG_ViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent Config_List_Powder_Data_NSG_ViewRowDeleted(Me, New Config_List_Powder_Data_NSG_ViewRowChangeEvent(CType(e.Row,Config_List_Powder_Data_NSG_ViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Config_List_Powder_Data_NSG_ViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent Config_List_Powder_Data_NSG_ViewRowDeleting(Me, New Config_List_Powder_Data_NSG_ViewRowChangeEvent(CType(e.Row,Config_List_Powder_Data_NSG_ViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveConfig_List_Powder_Data_NSG_ViewRow(ByVal row As Config_List_Powder_Data_NSG_ViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MLLDataSet = New MLLDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Config_List_Powder_Data_NSG_ViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Loaders_Log_NSGDataTable
        Inherits Global.System.Data.TypedTableBase(Of Loaders_Log_NSGRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnfid As Global.System.Data.DataColumn
        
        Private columndt As Global.System.Data.DataColumn
        
        Private columnyds As Global.System.Data.DataColumn
        
        Private columngs As Global.System.Data.DataColumn
        
        Private columnns As Global.System.Data.DataColumn
        
        Private columnpwm As Global.System.Data.DataColumn
        
        Private columnbullet As Global.System.Data.DataColumn
        
        Private columnprimer As Global.System.Data.DataColumn
        
        Private columncase As Global.System.Data.DataColumn
        
        Private columnconditions As Global.System.Data.DataColumn
        
        Private columntl As Global.System.Data.DataColumn
        
        Private columnnotes As Global.System.Data.DataColumn
        
        Private columnConfigName As Global.System.Data.DataColumn
        
        Private columnFirearmName As Global.System.Data.DataColumn
        
        Private columnCaliber As Global.System.Data.DataColumn
        
        Private columnBarrelLen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Loaders_Log_NSG"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ydsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pwmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpwm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bulletColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbullet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property primerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprimer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property caseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property conditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConfigNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfigName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirearmNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirearmName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaliberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaliber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BarrelLenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarrelLen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Loaders_Log_NSGRow
            Get
                Return CType(Me.Rows(index),Loaders_Log_NSGRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Loaders_Log_NSGRowChanging As Loaders_Log_NSGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Loaders_Log_NSGRowChanged As Loaders_Log_NSGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Loaders_Log_NSGRowDeleting As Loaders_Log_NSGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Loaders_Log_NSGRowDeleted As Loaders_Log_NSGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLoaders_Log_NSGRow(ByVal row As Loaders_Log_NSGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLoaders_Log_NSGRow(ByVal fid As Integer, ByVal dt As Date, ByVal yds As Integer, ByVal gs As String, ByVal ns As Integer, ByVal pwm As String, ByVal bullet As String, ByVal primer As String, ByVal _case As String, ByVal conditions As String, ByVal tl As String, ByVal notes As String, ByVal ConfigName As String, ByVal FirearmName As String, ByVal Caliber As String, ByVal BarrelLen As String) As Loaders_Log_NSGRow
            Dim rowLoaders_Log_NSGRow As Loaders_Log_NSGRow = CType(Me.NewRow,Loaders_Log_NSGRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, fid, dt, yds, gs, ns, pwm, bullet, primer, _case, conditions, tl, notes, ConfigName, FirearmName, Caliber, BarrelLen}
            rowLoaders_Log_NSGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLoaders_Log_NSGRow)
            Return rowLoaders_Log_NSGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As Loaders_Log_NSGRow
            Return CType(Me.Rows.Find(New Object() {id}),Loaders_Log_NSGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Loaders_Log_NSGDataTable = CType(MyBase.Clone,Loaders_Log_NSGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Loaders_Log_NSGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfid = MyBase.Columns("fid")
            Me.columndt = MyBase.Columns("dt")
            Me.columnyds = MyBase.Columns("yds")
            Me.columngs = MyBase.Columns("gs")
            Me.columnns = MyBase.Columns("ns")
            Me.columnpwm = MyBase.Columns("pwm")
            Me.columnbullet = MyBase.Columns("bullet")
            Me.columnprimer = MyBase.Columns("primer")
            Me.columncase = MyBase.Columns("case")
            Me.columnconditions = MyBase.Columns("conditions")
            Me.columntl = MyBase.Columns("tl")
            Me.columnnotes = MyBase.Columns("notes")
            Me.columnConfigName = MyBase.Columns("ConfigName")
            Me.columnFirearmName = MyBase.Columns("FirearmName")
            Me.columnCaliber = MyBase.Columns("Caliber")
            Me.columnBarrelLen = MyBase.Columns("BarrelLen")
        End Sub
        
    End Class
    
End Class
