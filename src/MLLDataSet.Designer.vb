'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MLLDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MLLDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableConfig_List_Data_NSG As Config_List_Data_NSGDataTable
    
    Private tableConfig_List_Name As Config_List_NameDataTable
    
    Private tableConfig_List_Powder_Data_NSG As Config_List_Powder_Data_NSGDataTable
    
    Private tableConfig_List_Powder_Data_SG As Config_List_Powder_Data_SGDataTable
    
    Private tableGeneral_Ammunition_Type As General_Ammunition_TypeDataTable
    
    Private tableGeneral_Calibers As General_CalibersDataTable
    
    Private tableGeneral_Equipment As General_EquipmentDataTable
    
    Private tableGeneral_Powder As General_PowderDataTable
    
    Private tableGeneral_Primer As General_PrimerDataTable
    
    Private tableGeneral_Primer_Type As General_Primer_TypeDataTable
    
    Private tableGeneral_Suggested_Use As General_Suggested_UseDataTable
    
    Private tableGun_Collection_Ammo As Gun_Collection_AmmoDataTable
    
    Private tableList_Bullets As List_BulletsDataTable
    
    Private tableList_Bullets_Picture As List_Bullets_PictureDataTable
    
    Private tableList_Bullets_SU As List_Bullets_SUDataTable
    
    Private tableList_Bullets_Type As List_Bullets_TypeDataTable
    
    Private tableList_Calibers As List_CalibersDataTable
    
    Private tableList_Case As List_CaseDataTable
    
    Private tableLoaders_Log_Firearms As Loaders_Log_FirearmsDataTable
    
    Private tablePersonal_Information As Personal_InformationDataTable
    
    Private tableConfigList_Simple As ConfigList_SimpleDataTable
    
    Private tableList_Bullets_Details As List_Bullets_DetailsDataTable
    
    Private tableList_Case_Details As List_Case_DetailsDataTable
    
    Private tableConfig_List_Powder_Data_NSG_View As Config_List_Powder_Data_NSG_ViewDataTable
    
    Private tableLoaders_Log_NSG As Loaders_Log_NSGDataTable
    
    Private tableLoaders_Log_Ammunition As Loaders_Log_AmmunitionDataTable
    
    Private tableviewPrimerList As viewPrimerListDataTable
    
    Private tableLoaders_Log_Ammunition_Audit As Loaders_Log_Ammunition_AuditDataTable
    
    Private tableConfig_List_Data_SG As Config_List_Data_SGDataTable
    
    Private tableList_SG_Bushing As List_SG_BushingDataTable
    
    Private tableList_SG_Gauge As List_SG_GaugeDataTable
    
    Private tableList_SG_ShotCharge_Loads As List_SG_ShotCharge_LoadsDataTable
    
    Private tableList_SG_ShotWeight As List_SG_ShotWeightDataTable
    
    Private tableLoaders_Log_SG As Loaders_Log_SGDataTable
    
    Private tableWishlist As WishlistDataTable
    
    Private tableList_SG_WAD As List_SG_WADDataTable
    
    Private tableList_SG_ShotType As List_SG_ShotTypeDataTable
    
    Private tableList_SG_Case As List_SG_CaseDataTable
    
    Private tableqry_CFG_SR_PowderList As qry_CFG_SR_PowderListDataTable
    
    Private tableSearch_Fields As Search_FieldsDataTable
    
    Private tableList_SG_ShotType_Details As List_SG_ShotType_DetailsDataTable
    
    Private tableConfig_List_Powder_Data_SG_View As Config_List_Powder_Data_SG_ViewDataTable
    
    Private tableConfigList_Simple_SG As ConfigList_Simple_SGDataTable
    
    Private tableList_SG_Bushing_Powder As List_SG_Bushing_PowderDataTable
    
    Private tableList_SG_Bushing_Shot As List_SG_Bushing_ShotDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_List_Data_NSG() As Config_List_Data_NSGDataTable
        Get
            Return Me.tableConfig_List_Data_NSG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_List_Name() As Config_List_NameDataTable
        Get
            Return Me.tableConfig_List_Name
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_List_Powder_Data_NSG() As Config_List_Powder_Data_NSGDataTable
        Get
            Return Me.tableConfig_List_Powder_Data_NSG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_List_Powder_Data_SG() As Config_List_Powder_Data_SGDataTable
        Get
            Return Me.tableConfig_List_Powder_Data_SG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General_Ammunition_Type() As General_Ammunition_TypeDataTable
        Get
            Return Me.tableGeneral_Ammunition_Type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General_Calibers() As General_CalibersDataTable
        Get
            Return Me.tableGeneral_Calibers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General_Equipment() As General_EquipmentDataTable
        Get
            Return Me.tableGeneral_Equipment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General_Powder() As General_PowderDataTable
        Get
            Return Me.tableGeneral_Powder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General_Primer() As General_PrimerDataTable
        Get
            Return Me.tableGeneral_Primer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General_Primer_Type() As General_Primer_TypeDataTable
        Get
            Return Me.tableGeneral_Primer_Type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General_Suggested_Use() As General_Suggested_UseDataTable
        Get
            Return Me.tableGeneral_Suggested_Use
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gun_Collection_Ammo() As Gun_Collection_AmmoDataTable
        Get
            Return Me.tableGun_Collection_Ammo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_Bullets() As List_BulletsDataTable
        Get
            Return Me.tableList_Bullets
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_Bullets_Picture() As List_Bullets_PictureDataTable
        Get
            Return Me.tableList_Bullets_Picture
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_Bullets_SU() As List_Bullets_SUDataTable
        Get
            Return Me.tableList_Bullets_SU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_Bullets_Type() As List_Bullets_TypeDataTable
        Get
            Return Me.tableList_Bullets_Type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_Calibers() As List_CalibersDataTable
        Get
            Return Me.tableList_Calibers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_Case() As List_CaseDataTable
        Get
            Return Me.tableList_Case
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Loaders_Log_Firearms() As Loaders_Log_FirearmsDataTable
        Get
            Return Me.tableLoaders_Log_Firearms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Personal_Information() As Personal_InformationDataTable
        Get
            Return Me.tablePersonal_Information
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConfigList_Simple() As ConfigList_SimpleDataTable
        Get
            Return Me.tableConfigList_Simple
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_Bullets_Details() As List_Bullets_DetailsDataTable
        Get
            Return Me.tableList_Bullets_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property List_Case_Details() As List_Case_DetailsDataTable
        Get
            Return Me.tableList_Case_Details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_List_Powder_Data_NSG_View() As Config_List_Powder_Data_NSG_ViewDataTable
        Get
            Return Me.tableConfig_List_Powder_Data_NSG_View
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Loaders_Log_NSG() As Loaders_Log_NSGDataTable
        Get
            Return Me.tableLoaders_Log_NSG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Loaders_Log_Ammunition() As Loaders_Log_AmmunitionDataTable
        Get
            Return Me.tableLoaders_Log_Ammunition
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property viewPrimerList() As viewPrimerListDataTable
        Get
            Return Me.tableviewPrimerList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Loaders_Log_Ammunition_Audit() As Loaders_Log_Ammunition_AuditDataTable
        Get
            Return Me.tableLoaders_Log_Ammunition_Audit
        End Get
    End Property
    
End Class
