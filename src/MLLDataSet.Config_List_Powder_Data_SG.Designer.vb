Option Strict Off
Option Explicit On

Partial Public Class MLLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Config_List_Powder_Data_NSGDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_List_Powder_Data_NSGRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewConfig_List_Powder_Data_NSGRow() As Config_List_Powder_Data_NSGRow
            Return DirectCast(Me.NewRow, Config_List_Powder_Data_NSGRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_List_Powder_Data_NSGRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_List_Powder_Data_NSGRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Config_List_Powder_Data_NSGRowChangedEvent) Is Nothing) Then
                RaiseEvent Config_List_Powder_Data_NSGRowChanged(Me, New Config_List_Powder_Data_NSGRowChangeEvent(DirectCast(e.Row, Config_List_Powder_Data_NSGRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Config_List_Powder_Data_NSGRowChangingEvent) Is Nothing) Then
                RaiseEvent Config_List_Powder_Data_NSGRowChanging(Me, New Config_List_Powder_Data_NSGRowChangeEvent(DirectCast(e.Row, Config_List_Powder_Data_NSGRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Config_List_Powder_Data_NSGRowDeletedEvent) Is Nothing) Then
                RaiseEvent Config_List_Powder_Data_NSGRowDeleted(Me, New Config_List_Powder_Data_NSGRowChangeEvent(DirectCast(e.Row, Config_List_Powder_Data_NSGRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Config_List_Powder_Data_NSGRowDeletingEvent) Is Nothing) Then
                RaiseEvent Config_List_Powder_Data_NSGRowDeleting(Me, New Config_List_Powder_Data_NSGRowChangeEvent(DirectCast(e.Row, Config_List_Powder_Data_NSGRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveConfig_List_Powder_Data_NSGRow(ByVal row As Config_List_Powder_Data_NSGRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "Config_List_Powder_Data_NSGDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class Config_List_Powder_Data_SGDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_List_Powder_Data_SGRow)

        Private columnid As Global.System.Data.DataColumn

        Private columnCLNID As Global.System.Data.DataColumn

        Private columnPID As Global.System.Data.DataColumn

        Private columnLoad_Min As Global.System.Data.DataColumn

        Private columnLoad_Mid As Global.System.Data.DataColumn

        Private columnLoad_Max As Global.System.Data.DataColumn

        Private columnFPS_Min As Global.System.Data.DataColumn

        Private columnFPS_MID As Global.System.Data.DataColumn

        Private columnFPS_Max As Global.System.Data.DataColumn

        Private columnPSI_Min As Global.System.Data.DataColumn

        Private columnPSI_Mid As Global.System.Data.DataColumn

        Private columnPSI_Max As Global.System.Data.DataColumn

        Private columnLUP_Min As Global.System.Data.DataColumn

        Private columnLUP_Mid As Global.System.Data.DataColumn

        Private columnLUP_Max As Global.System.Data.DataColumn

        Private columnLoad_Mid1 As Global.System.Data.DataColumn

        Private columnLoad_Min1 As Global.System.Data.DataColumn

        Private columnLoad_Max1 As Global.System.Data.DataColumn

        Private columnIsPref As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Config_List_Powder_Data_SG"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CLNIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLNID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Load_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad_Min
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Load_MidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad_Mid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Load_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad_Max
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FPS_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPS_Min
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FPS_MIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPS_MID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FPS_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPS_Max
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PSI_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSI_Min
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PSI_MidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSI_Mid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PSI_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSI_Max
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LUP_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLUP_Min
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LUP_MidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLUP_Mid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LUP_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLUP_Max
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Load_Mid1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad_Mid1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Load_Min1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad_Min1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Load_Max1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad_Max1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property IsPrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPref
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Config_List_Powder_Data_SGRow
            Get
                Return DirectCast(Me.Rows(index), Config_List_Powder_Data_SGRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event Config_List_Powder_Data_SGRowChanging As Config_List_Powder_Data_SGRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event Config_List_Powder_Data_SGRowChanged As Config_List_Powder_Data_SGRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event Config_List_Powder_Data_SGRowDeleting As Config_List_Powder_Data_SGRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event Config_List_Powder_Data_SGRowDeleted As Config_List_Powder_Data_SGRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddConfig_List_Powder_Data_SGRow(ByVal row As Config_List_Powder_Data_SGRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddConfig_List_Powder_Data_SGRow( _
                    ByVal CLNID As Integer, _
                    ByVal PID As Integer, _
                    ByVal Load_Min As Double, _
                    ByVal Load_Mid As Double, _
                    ByVal Load_Max As Double, _
                    ByVal FPS_Min As Integer, _
                    ByVal FPS_MID As Integer, _
                    ByVal FPS_Max As Integer, _
                    ByVal PSI_Min As Integer, _
                    ByVal PSI_Mid As Integer, _
                    ByVal PSI_Max As Integer, _
                    ByVal LUP_Min As Integer, _
                    ByVal LUP_Mid As Integer, _
                    ByVal LUP_Max As Integer, _
                    ByVal Load_Mid1 As Double, _
                    ByVal Load_Min1 As Double, _
                    ByVal Load_Max1 As Double, _
                    ByVal IsPref As Integer) As Config_List_Powder_Data_SGRow
            Dim rowConfig_List_Powder_Data_SGRow As Config_List_Powder_Data_SGRow = DirectCast(Me.NewRow, Config_List_Powder_Data_SGRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CLNID, PID, Load_Min, Load_Mid, Load_Max, FPS_Min, FPS_MID, FPS_Max, PSI_Min, PSI_Mid, PSI_Max, LUP_Min, LUP_Mid, LUP_Max, Load_Mid1, Load_Min1, Load_Max1, IsPref}
            rowConfig_List_Powder_Data_SGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_List_Powder_Data_SGRow)
            Return rowConfig_List_Powder_Data_SGRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByid(ByVal id As Integer) As Config_List_Powder_Data_SGRow
            Return DirectCast(Me.Rows.Find(New Object() {id}), Config_List_Powder_Data_SGRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_List_Powder_Data_SGDataTable = CType(MyBase.Clone, Config_List_Powder_Data_SGDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_List_Powder_Data_SGDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnCLNID = MyBase.Columns("CLNID")
            Me.columnPID = MyBase.Columns("PID")
            Me.columnLoad_Min = MyBase.Columns("Load_Min")
            Me.columnLoad_Mid = MyBase.Columns("Load_Mid")
            Me.columnLoad_Max = MyBase.Columns("Load_Max")
            Me.columnFPS_Min = MyBase.Columns("FPS_Min")
            Me.columnFPS_MID = MyBase.Columns("FPS_MID")
            Me.columnFPS_Max = MyBase.Columns("FPS_Max")
            Me.columnPSI_Min = MyBase.Columns("PSI_Min")
            Me.columnPSI_Mid = MyBase.Columns("PSI_Mid")
            Me.columnPSI_Max = MyBase.Columns("PSI_Max")
            Me.columnLUP_Min = MyBase.Columns("LUP_Min")
            Me.columnLUP_Mid = MyBase.Columns("LUP_Mid")
            Me.columnLUP_Max = MyBase.Columns("LUP_Max")
            Me.columnLoad_Mid1 = MyBase.Columns("Load_Mid1")
            Me.columnLoad_Min1 = MyBase.Columns("Load_Min1")
            Me.columnLoad_Max1 = MyBase.Columns("Load_Max1")
            Me.columnIsPref = MyBase.Columns("IsPref")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnCLNID = New Global.System.Data.DataColumn("CLNID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLNID)
            Me.columnPID = New Global.System.Data.DataColumn("PID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPID)
            Me.columnLoad_Min = New Global.System.Data.DataColumn("Load_Min", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad_Min)
            Me.columnLoad_Mid = New Global.System.Data.DataColumn("Load_Mid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad_Mid)
            Me.columnLoad_Max = New Global.System.Data.DataColumn("Load_Max", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad_Max)
            Me.columnFPS_Min = New Global.System.Data.DataColumn("FPS_Min", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPS_Min)
            Me.columnFPS_MID = New Global.System.Data.DataColumn("FPS_MID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPS_MID)
            Me.columnFPS_Max = New Global.System.Data.DataColumn("FPS_Max", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPS_Max)
            Me.columnPSI_Min = New Global.System.Data.DataColumn("PSI_Min", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSI_Min)
            Me.columnPSI_Mid = New Global.System.Data.DataColumn("PSI_Mid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSI_Mid)
            Me.columnPSI_Max = New Global.System.Data.DataColumn("PSI_Max", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSI_Max)
            Me.columnLUP_Min = New Global.System.Data.DataColumn("LUP_Min", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUP_Min)
            Me.columnLUP_Mid = New Global.System.Data.DataColumn("LUP_Mid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUP_Mid)
            Me.columnLUP_Max = New Global.System.Data.DataColumn("LUP_Max", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUP_Max)
            Me.columnLoad_Mid1 = New Global.System.Data.DataColumn("Load_Mid1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad_Mid1)
            Me.columnLoad_Min1 = New Global.System.Data.DataColumn("Load_Min1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad_Min1)
            Me.columnLoad_Max1 = New Global.System.Data.DataColumn("Load_Max1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad_Max1)
            Me.columnIsPref = New Global.System.Data.DataColumn("IsPref", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPref)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, True))
            Me.columnid.AutoIncrement = True
            Me.columnid.AllowDBNull = False
            Me.columnid.Unique = True
            Me.columnLoad_Mid1.Caption = "Load_Mid"
            Me.columnLoad_Min1.Caption = "Load_Min"
            Me.columnLoad_Max1.Caption = "Load_Max"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewConfig_List_Powder_Data_SGRow() As Config_List_Powder_Data_SGRow
            Return DirectCast(Me.NewRow, Config_List_Powder_Data_SGRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_List_Powder_Data_SGRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_List_Powder_Data_SGRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Config_List_Powder_Data_SGRowChangedEvent) Is Nothing) Then
                RaiseEvent Config_List_Powder_Data_SGRowChanged(Me, New Config_List_Powder_Data_SGRowChangeEvent(DirectCast(e.Row, Config_List_Powder_Data_SGRow), e.Action))
            End If
        End Sub

    End Class

End Class
