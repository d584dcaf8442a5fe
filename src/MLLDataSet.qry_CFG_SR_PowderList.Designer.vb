Option Strict Off
Option Explicit On

Partial Public Class MLLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class List_SG_CaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of List_SG_CaseRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New List_SG_CaseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(List_SG_CaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent List_SG_CaseRowChanged(Me, New List_SG_CaseRowChangeEvent(CType(e.Row,List_SG_CaseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent List_SG_CaseRowChanging(Me, New List_SG_CaseRowChangeEvent(CType(e.Row,List_SG_CaseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent List_SG_CaseRowDeleted(Me, New List_SG_CaseRowChangeEvent(CType(e.Row,List_SG_CaseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent List_SG_CaseRowDeleting(Me, New List_SG_CaseRowChangeEvent(CType(e.Row,List_SG_CaseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveList_SG_CaseRow(ByVal row As List_SG_CaseRow)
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
            attribute2.FixedValue = "List_SG_CaseDataTable"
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
    Partial Public Class qry_CFG_SR_PowderListDataTable
        Inherits Global.System.Data.TypedTableBase(Of qry_CFG_SR_PowderListRow)
        
        Private columnCLNID As Global.System.Data.DataColumn
        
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
        
        Private columnConfigName As Global.System.Data.DataColumn
        
        Private columnIsPersonal As Global.System.Data.DataColumn
        
        Private columnIsShotGun As Global.System.Data.DataColumn
        
        Private columnGeneral_Powder_Manufacturer As Global.System.Data.DataColumn
        
        Private columnGeneral_Powder_Name As Global.System.Data.DataColumn
        
        Private columnList_Bullets_Manufacturer As Global.System.Data.DataColumn
        
        Private columnList_Bullets_Name As Global.System.Data.DataColumn
        
        Private columnDiameter As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnCal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qry_CFG_SR_PowderList"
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
         Public ReadOnly Property CLNIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLNID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property Load_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property Load_MidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad_Mid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property Load_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property FPS_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPS_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property FPS_MIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPS_MID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property FPS_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPS_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property CUPS_MinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUPS_Min
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property CUPS_MidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUPS_Mid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property CUPS_MaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUPS_Max
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property IsPrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPref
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
         Public ReadOnly Property IsPersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPersonal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property IsShotGunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShotGun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property General_Powder_ManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneral_Powder_Manufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property General_Powder_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeneral_Powder_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property List_Bullets_ManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnList_Bullets_Manufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property List_Bullets_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnList_Bullets_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property DiameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public ReadOnly Property CalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal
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
         Public Default ReadOnly Property Item(ByVal index As Integer) As qry_CFG_SR_PowderListRow
            Get
                Return CType(Me.Rows(index),qry_CFG_SR_PowderListRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qry_CFG_SR_PowderListRowChanging As qry_CFG_SR_PowderListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qry_CFG_SR_PowderListRowChanged As qry_CFG_SR_PowderListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qry_CFG_SR_PowderListRowDeleting As qry_CFG_SR_PowderListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qry_CFG_SR_PowderListRowDeleted As qry_CFG_SR_PowderListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addqry_CFG_SR_PowderListRow(ByVal row As qry_CFG_SR_PowderListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addqry_CFG_SR_PowderListRow(ByVal CLNID As Integer, ByVal Load_Min As Double, ByVal Load_Mid As Double, ByVal Load_Max As Double, ByVal FPS_Min As Double, ByVal FPS_MID As Double, ByVal FPS_Max As Double, ByVal CUPS_Min As Double, ByVal CUPS_Mid As Double, ByVal CUPS_Max As Double, ByVal IsPref As Integer, ByVal ConfigName As String, ByVal IsPersonal As Integer, ByVal IsShotGun As Integer, ByVal General_Powder_Manufacturer As String, ByVal General_Powder_Name As String, ByVal List_Bullets_Manufacturer As String, ByVal List_Bullets_Name As String, ByVal Diameter As String, ByVal Weight As String, ByVal Cal As String) As qry_CFG_SR_PowderListRow
            Dim rowqry_CFG_SR_PowderListRow As qry_CFG_SR_PowderListRow = CType(Me.NewRow,qry_CFG_SR_PowderListRow)
            Dim columnValuesArray() As Object = New Object() {CLNID, Load_Min, Load_Mid, Load_Max, FPS_Min, FPS_MID, FPS_Max, CUPS_Min, CUPS_Mid, CUPS_Max, IsPref, ConfigName, IsPersonal, IsShotGun, General_Powder_Manufacturer, General_Powder_Name, List_Bullets_Manufacturer, List_Bullets_Name, Diameter, Weight, Cal}
            rowqry_CFG_SR_PowderListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqry_CFG_SR_PowderListRow)
            Return rowqry_CFG_SR_PowderListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qry_CFG_SR_PowderListDataTable = CType(MyBase.Clone,qry_CFG_SR_PowderListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qry_CFG_SR_PowderListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCLNID = MyBase.Columns("CLNID")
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
            Me.columnConfigName = MyBase.Columns("ConfigName")
            Me.columnIsPersonal = MyBase.Columns("IsPersonal")
            Me.columnIsShotGun = MyBase.Columns("IsShotGun")
            Me.columnGeneral_Powder_Manufacturer = MyBase.Columns("General_Powder_Manufacturer")
            Me.columnGeneral_Powder_Name = MyBase.Columns("General_Powder_Name")
            Me.columnList_Bullets_Manufacturer = MyBase.Columns("List_Bullets_Manufacturer")
            Me.columnList_Bullets_Name = MyBase.Columns("List_Bullets_Name")
            Me.columnDiameter = MyBase.Columns("Diameter")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnCal = MyBase.Columns("Cal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCLNID = New Global.System.Data.DataColumn("CLNID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLNID)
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
            Me.columnConfigName = New Global.System.Data.DataColumn("ConfigName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfigName)
            Me.columnIsPersonal = New Global.System.Data.DataColumn("IsPersonal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPersonal)
            Me.columnIsShotGun = New Global.System.Data.DataColumn("IsShotGun", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShotGun)
            Me.columnGeneral_Powder_Manufacturer = New Global.System.Data.DataColumn("General_Powder_Manufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_Powder_Manufacturer)
            Me.columnGeneral_Powder_Name = New Global.System.Data.DataColumn("General_Powder_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_Powder_Name)
            Me.columnList_Bullets_Manufacturer = New Global.System.Data.DataColumn("List_Bullets_Manufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList_Bullets_Manufacturer)
            Me.columnList_Bullets_Name = New Global.System.Data.DataColumn("List_Bullets_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList_Bullets_Name)
            Me.columnDiameter = New Global.System.Data.DataColumn("Diameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiameter)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnCal = New Global.System.Data.DataColumn("Cal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal)
            Me.columnConfigName.MaxLength = 255
            Me.columnGeneral_Powder_Manufacturer.MaxLength = 255
            Me.columnGeneral_Powder_Name.MaxLength = 255
            Me.columnList_Bullets_Manufacturer.MaxLength = 255
            Me.columnList_Bullets_Name.MaxLength = 255
            Me.columnDiameter.MaxLength = 255
            Me.columnWeight.MaxLength = 255
            Me.columnCal.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newqry_CFG_SR_PowderListRow() As qry_CFG_SR_PowderListRow
            Return CType(Me.NewRow,qry_CFG_SR_PowderListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qry_CFG_SR_PowderListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qry_CFG_SR_PowderListRow)
        End Function
        
    End Class
    
End Class
