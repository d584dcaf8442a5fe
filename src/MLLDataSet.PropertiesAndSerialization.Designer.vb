Partial Public Class MLLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_List_Data_SG() As Config_List_Data_SGDataTable
        Get
            Return Me.tableConfig_List_Data_SG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_SG_Bushing() As List_SG_BushingDataTable
        Get
            Return Me.tableList_SG_Bushing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_SG_Gauge() As List_SG_GaugeDataTable
        Get
            Return Me.tableList_SG_Gauge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_SG_ShotCharge_Loads() As List_SG_ShotCharge_LoadsDataTable
        Get
            Return Me.tableList_SG_ShotCharge_Loads
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_SG_ShotWeight() As List_SG_ShotWeightDataTable
        Get
            Return Me.tableList_SG_ShotWeight
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Loaders_Log_SG() As Loaders_Log_SGDataTable
        Get
            Return Me.tableLoaders_Log_SG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Wishlist() As WishlistDataTable
        Get
            Return Me.tableWishlist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_SG_WAD() As List_SG_WADDataTable
        Get
            Return Me.tableList_SG_WAD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_SG_ShotType() As List_SG_ShotTypeDataTable
        Get
            Return Me.tableList_SG_ShotType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_SG_Case() As List_SG_CaseDataTable
        Get
            Return Me.tableList_SG_Case
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qry_CFG_SR_PowderList() As qry_CFG_SR_PowderListDataTable
        Get
            Return Me.tableqry_CFG_SR_PowderList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Search_Fields() As Search_FieldsDataTable
        Get
            Return Me.tableSearch_Fields
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_SG_ShotType_Details() As List_SG_ShotType_DetailsDataTable
        Get
            Return Me.tableList_SG_ShotType_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_List_Powder_Data_SG_View() As Config_List_Powder_Data_SG_ViewDataTable
        Get
            Return Me.tableConfig_List_Powder_Data_SG_View
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConfigList_Simple_SG() As ConfigList_Simple_SGDataTable
        Get
            Return Me.tableConfigList_Simple_SG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_SG_Bushing_Powder() As List_SG_Bushing_PowderDataTable
        Get
            Return Me.tableList_SG_Bushing_Powder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_SG_Bushing_Shot() As List_SG_Bushing_ShotDataTable
        Get
            Return Me.tableList_SG_Bushing_Shot
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MLLDataSet = CType(MyBase.Clone,MLLDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Config_List_Data_NSG")) Is Nothing) Then
                MyBase.Tables.Add(New Config_List_Data_NSGDataTable(ds.Tables("Config_List_Data_NSG")))
            End If
            If (Not (ds.Tables("Config_List_Name")) Is Nothing) Then
                MyBase.Tables.Add(New Config_List_NameDataTable(ds.Tables("Config_List_Name")))
            End If
            If (Not (ds.Tables("Config_List_Powder_Data_NSG")) Is Nothing) Then
                MyBase.Tables.Add(New Config_List_Powder_Data_NSGDataTable(ds.Tables("Config_List_Powder_Data_NSG")))
            End If
            If (Not (ds.Tables("Config_List_Powder_Data_SG")) Is Nothing) Then
                MyBase.Tables.Add(New Config_List_Powder_Data_SGDataTable(ds.Tables("Config_List_Powder_Data_SG")))
            End If
            If (Not (ds.Tables("General_Ammunition_Type")) Is Nothing) Then
                MyBase.Tables.Add(New General_Ammunition_TypeDataTable(ds.Tables("General_Ammunition_Type")))
            End If
            If (Not (ds.Tables("General_Calibers")) Is Nothing) Then
                MyBase.Tables.Add(New General_CalibersDataTable(ds.Tables("General_Calibers")))
            End If
            If (Not (ds.Tables("General_Equipment")) Is Nothing) Then
                MyBase.Tables.Add(New General_EquipmentDataTable(ds.Tables("General_Equipment")))
            End If
            If (Not (ds.Tables("General_Powder")) Is Nothing) Then
                MyBase.Tables.Add(New General_PowderDataTable(ds.Tables("General_Powder")))
            End If
            If (Not (ds.Tables("General_Primer")) Is Nothing) Then
                MyBase.Tables.Add(New General_PrimerDataTable(ds.Tables("General_Primer")))
            End If
            If (Not (ds.Tables("General_Primer_Type")) Is Nothing) Then
                MyBase.Tables.Add(New General_Primer_TypeDataTable(ds.Tables("General_Primer_Type")))
            End If
            If (Not (ds.Tables("General_Suggested_Use")) Is Nothing) Then
                MyBase.Tables.Add(New General_Suggested_UseDataTable(ds.Tables("General_Suggested_Use")))
            End If
            If (Not (ds.Tables("Gun_Collection_Ammo")) Is Nothing) Then
                MyBase.Tables.Add(New Gun_Collection_AmmoDataTable(ds.Tables("Gun_Collection_Ammo")))
            End If
            If (Not (ds.Tables("List_Bullets")) Is Nothing) Then
                MyBase.Tables.Add(New List_BulletsDataTable(ds.Tables("List_Bullets")))
            End If
            If (Not (ds.Tables("List_Bullets_Picture")) Is Nothing) Then
                MyBase.Tables.Add(New List_Bullets_PictureDataTable(ds.Tables("List_Bullets_Picture")))
            End If
            If (Not (ds.Tables("List_Bullets_SU")) Is Nothing) Then
                MyBase.Tables.Add(New List_Bullets_SUDataTable(ds.Tables("List_Bullets_SU")))
            End If
            If (Not (ds.Tables("List_Bullets_Type")) Is Nothing) Then
                MyBase.Tables.Add(New List_Bullets_TypeDataTable(ds.Tables("List_Bullets_Type")))
            End If
            If (Not (ds.Tables("List_Calibers")) Is Nothing) Then
                MyBase.Tables.Add(New List_CalibersDataTable(ds.Tables("List_Calibers")))
            End If
            If (Not (ds.Tables("List_Case")) Is Nothing) Then
                MyBase.Tables.Add(New List_CaseDataTable(ds.Tables("List_Case")))
            End If
            If (Not (ds.Tables("Loaders_Log_Firearms")) Is Nothing) Then
                MyBase.Tables.Add(New Loaders_Log_FirearmsDataTable(ds.Tables("Loaders_Log_Firearms")))
            End If
            If (Not (ds.Tables("Personal_Information")) Is Nothing) Then
                MyBase.Tables.Add(New Personal_InformationDataTable(ds.Tables("Personal_Information")))
            End If
            If (Not (ds.Tables("ConfigList_Simple")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigList_SimpleDataTable(ds.Tables("ConfigList_Simple")))
            End If
            If (Not (ds.Tables("List_Bullets_Details")) Is Nothing) Then
                MyBase.Tables.Add(New List_Bullets_DetailsDataTable(ds.Tables("List_Bullets_Details")))
            End If
            If (Not (ds.Tables("List_Case_Details")) Is Nothing) Then
                MyBase.Tables.Add(New List_Case_DetailsDataTable(ds.Tables("List_Case_Details")))
            End If
            If (Not (ds.Tables("Config_List_Powder_Data_NSG_View")) Is Nothing) Then
                MyBase.Tables.Add(New Config_List_Powder_Data_NSG_ViewDataTable(ds.Tables("Config_List_Powder_Data_NSG_View")))
            End If
            If (Not (ds.Tables("Loaders_Log_NSG")) Is Nothing) Then
                MyBase.Tables.Add(New Loaders_Log_NSGDataTable(ds.Tables("Loaders_Log_NSG")))
            End If
            If (Not (ds.Tables("Loaders_Log_Ammunition")) Is Nothing) Then
                MyBase.Tables.Add(New Loaders_Log_AmmunitionDataTable(ds.Tables("Loaders_Log_Ammunition")))
            End If
            If (Not (ds.Tables("viewPrimerList")) Is Nothing) Then
                MyBase.Tables.Add(New viewPrimerListDataTable(ds.Tables("viewPrimerList")))
            End If
            If (Not (ds.Tables("Loaders_Log_Ammunition_Audit")) Is Nothing) Then
                MyBase.Tables.Add(New Loaders_Log_Ammunition_AuditDataTable(ds.Tables("Loaders_Log_Ammunition_Audit")))
            End If
            If (Not (ds.Tables("Config_List_Data_SG")) Is Nothing) Then
                MyBase.Tables.Add(New Config_List_Data_SGDataTable(ds.Tables("Config_List_Data_SG")))
            End If
            If (Not (ds.Tables("List_SG_Bushing")) Is Nothing) Then
                MyBase.Tables.Add(New List_SG_BushingDataTable(ds.Tables("List_SG_Bushing")))
            End If
            If (Not (ds.Tables("List_SG_Gauge")) Is Nothing) Then
                MyBase.Tables.Add(New List_SG_GaugeDataTable(ds.Tables("List_SG_Gauge")))
            End If
            If (Not (ds.Tables("List_SG_ShotCharge_Loads")) Is Nothing) Then
                MyBase.Tables.Add(New List_SG_ShotCharge_LoadsDataTable(ds.Tables("List_SG_ShotCharge_Loads")))
            End If
            If (Not (ds.Tables("List_SG_ShotWeight")) Is Nothing) Then
                MyBase.Tables.Add(New List_SG_ShotWeightDataTable(ds.Tables("List_SG_ShotWeight")))
            End If
            If (Not (ds.Tables("Loaders_Log_SG")) Is Nothing) Then
                MyBase.Tables.Add(New Loaders_Log_SGDataTable(ds.Tables("Loaders_Log_SG")))
            End If
            If (Not (ds.Tables("Wishlist")) Is Nothing) Then
                MyBase.Tables.Add(New WishlistDataTable(ds.Tables("Wishlist")))
            End If
            If (Not (ds.Tables("List_SG_WAD")) Is Nothing) Then
                MyBase.Tables.Add(New List_SG_WADDataTable(ds.Tables("List_SG_WAD")))
            End If
            If (Not (ds.Tables("List_SG_ShotType")) Is Nothing) Then
                MyBase.Tables.Add(New List_SG_ShotTypeDataTable(ds.Tables("List_SG_ShotType")))
            End If
            If (Not (ds.Tables("List_SG_Case")) Is Nothing) Then
                MyBase.Tables.Add(New List_SG_CaseDataTable(ds.Tables("List_SG_Case")))
            End If
            If (Not (ds.Tables("qry_CFG_SR_PowderList")) Is Nothing) Then
                MyBase.Tables.Add(New qry_CFG_SR_PowderListDataTable(ds.Tables("qry_CFG_SR_PowderList")))
            End If
            If (Not (ds.Tables("Search_Fields")) Is Nothing) Then
                MyBase.Tables.Add(New Search_FieldsDataTable(ds.Tables("Search_Fields")))
            End If
            If (Not (ds.Tables("List_SG_ShotType_Details")) Is Nothing) Then
                MyBase.Tables.Add(New List_SG_ShotType_DetailsDataTable(ds.Tables("List_SG_ShotType_Details")))
            End If
            If (Not (ds.Tables("Config_List_Powder_Data_SG_View")) Is Nothing) Then
                MyBase.Tables.Add(New Config_List_Powder_Data_SG_ViewDataTable(ds.Tables("Config_List_Powder_Data_SG_View")))
            End If
            If (Not (ds.Tables("ConfigList_Simple_SG")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigList_Simple_SGDataTable(ds.Tables("ConfigList_Simple_SG")))
            End If
            If (Not (ds.Tables("List_SG_Bushing_Powder")) Is Nothing) Then
                MyBase.Tables.Add(New List_SG_Bushing_PowderDataTable(ds.Tables("List_SG_Bushing_Powder")))
            End If
            If (Not (ds.Tables("List_SG_Bushing_Shot")) Is Nothing) Then
                MyBase.Tables.Add(New List_SG_Bushing_ShotDataTable(ds.Tables("List_SG_Bushing_Shot")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
