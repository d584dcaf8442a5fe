Partial Public Class MLLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_List_Data_NSG = CType(MyBase.Tables("Config_List_Data_NSG"),Config_List_Data_NSGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_List_Data_NSG) Is Nothing) Then
                Me.tableConfig_List_Data_NSG.InitVars
            End If
        End If
        Me.tableConfig_List_Name = CType(MyBase.Tables("Config_List_Name"),Config_List_NameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_List_Name) Is Nothing) Then
                Me.tableConfig_List_Name.InitVars
            End If
        End If
        Me.tableConfig_List_Powder_Data_NSG = CType(MyBase.Tables("Config_List_Powder_Data_NSG"),Config_List_Powder_Data_NSGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_List_Powder_Data_NSG) Is Nothing) Then
                Me.tableConfig_List_Powder_Data_NSG.InitVars
            End If
        End If
        Me.tableConfig_List_Powder_Data_SG = CType(MyBase.Tables("Config_List_Powder_Data_SG"),Config_List_Powder_Data_SGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_List_Powder_Data_SG) Is Nothing) Then
                Me.tableConfig_List_Powder_Data_SG.InitVars
            End If
        End If
        Me.tableGeneral_Ammunition_Type = CType(MyBase.Tables("General_Ammunition_Type"),General_Ammunition_TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral_Ammunition_Type) Is Nothing) Then
                Me.tableGeneral_Ammunition_Type.InitVars
            End If
        End If
        Me.tableGeneral_Calibers = CType(MyBase.Tables("General_Calibers"),General_CalibersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral_Calibers) Is Nothing) Then
                Me.tableGeneral_Calibers.InitVars
            End If
        End If
        Me.tableGeneral_Equipment = CType(MyBase.Tables("General_Equipment"),General_EquipmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral_Equipment) Is Nothing) Then
                Me.tableGeneral_Equipment.InitVars
            End If
        End If
        Me.tableGeneral_Powder = CType(MyBase.Tables("General_Powder"),General_PowderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral_Powder) Is Nothing) Then
                Me.tableGeneral_Powder.InitVars
            End If
        End If
        Me.tableGeneral_Primer = CType(MyBase.Tables("General_Primer"),General_PrimerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral_Primer) Is Nothing) Then
                Me.tableGeneral_Primer.InitVars
            End If
        End If
        Me.tableGeneral_Primer_Type = CType(MyBase.Tables("General_Primer_Type"),General_Primer_TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral_Primer_Type) Is Nothing) Then
                Me.tableGeneral_Primer_Type.InitVars
            End If
        End If
        Me.tableGeneral_Suggested_Use = CType(MyBase.Tables("General_Suggested_Use"),General_Suggested_UseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneral_Suggested_Use) Is Nothing) Then
                Me.tableGeneral_Suggested_Use.InitVars
            End If
        End If
        Me.tableGun_Collection_Ammo = CType(MyBase.Tables("Gun_Collection_Ammo"),Gun_Collection_AmmoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGun_Collection_Ammo) Is Nothing) Then
                Me.tableGun_Collection_Ammo.InitVars
            End If
        End If
        Me.tableList_Bullets = CType(MyBase.Tables("List_Bullets"),List_BulletsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_Bullets) Is Nothing) Then
                Me.tableList_Bullets.InitVars
            End If
        End If
        Me.tableList_Bullets_Picture = CType(MyBase.Tables("List_Bullets_Picture"),List_Bullets_PictureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_Bullets_Picture) Is Nothing) Then
                Me.tableList_Bullets_Picture.InitVars
            End If
        End If
        Me.tableList_Bullets_SU = CType(MyBase.Tables("List_Bullets_SU"),List_Bullets_SUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_Bullets_SU) Is Nothing) Then
                Me.tableList_Bullets_SU.InitVars
            End If
        End If
        Me.tableList_Bullets_Type = CType(MyBase.Tables("List_Bullets_Type"),List_Bullets_TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_Bullets_Type) Is Nothing) Then
                Me.tableList_Bullets_Type.InitVars
            End If
        End If
        Me.tableList_Calibers = CType(MyBase.Tables("List_Calibers"),List_CalibersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_Calibers) Is Nothing) Then
                Me.tableList_Calibers.InitVars
            End If
        End If
        Me.tableList_Case = CType(MyBase.Tables("List_Case"),List_CaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_Case) Is Nothing) Then
                Me.tableList_Case.InitVars
            End If
        End If
        Me.tableLoaders_Log_Firearms = CType(MyBase.Tables("Loaders_Log_Firearms"),Loaders_Log_FirearmsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoaders_Log_Firearms) Is Nothing) Then
                Me.tableLoaders_Log_Firearms.InitVars
            End If
        End If
        Me.tablePersonal_Information = CType(MyBase.Tables("Personal_Information"),Personal_InformationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonal_Information) Is Nothing) Then
                Me.tablePersonal_Information.InitVars
            End If
        End If
        Me.tableConfigList_Simple = CType(MyBase.Tables("ConfigList_Simple"),ConfigList_SimpleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfigList_Simple) Is Nothing) Then
                Me.tableConfigList_Simple.InitVars
            End If
        End If
        Me.tableList_Bullets_Details = CType(MyBase.Tables("List_Bullets_Details"),List_Bullets_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_Bullets_Details) Is Nothing) Then
                Me.tableList_Bullets_Details.InitVars
            End If
        End If
        Me.tableList_Case_Details = CType(MyBase.Tables("List_Case_Details"),List_Case_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_Case_Details) Is Nothing) Then
                Me.tableList_Case_Details.InitVars
            End If
        End If
        Me.tableConfig_List_Powder_Data_NSG_View = CType(MyBase.Tables("Config_List_Powder_Data_NSG_View"),Config_List_Powder_Data_NSG_ViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_List_Powder_Data_NSG_View) Is Nothing) Then
                Me.tableConfig_List_Powder_Data_NSG_View.InitVars
            End If
        End If
        Me.tableLoaders_Log_NSG = CType(MyBase.Tables("Loaders_Log_NSG"),Loaders_Log_NSGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoaders_Log_NSG) Is Nothing) Then
                Me.tableLoaders_Log_NSG.InitVars
            End If
        End If
        Me.tableLoaders_Log_Ammunition = CType(MyBase.Tables("Loaders_Log_Ammunition"),Loaders_Log_AmmunitionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoaders_Log_Ammunition) Is Nothing) Then
                Me.tableLoaders_Log_Ammunition.InitVars
            End If
        End If
        Me.tableviewPrimerList = CType(MyBase.Tables("viewPrimerList"),viewPrimerListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewPrimerList) Is Nothing) Then
                Me.tableviewPrimerList.InitVars
            End If
        End If
        Me.tableLoaders_Log_Ammunition_Audit = CType(MyBase.Tables("Loaders_Log_Ammunition_Audit"),Loaders_Log_Ammunition_AuditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoaders_Log_Ammunition_Audit) Is Nothing) Then
                Me.tableLoaders_Log_Ammunition_Audit.InitVars
            End If
        End If
        Me.tableConfig_List_Data_SG = CType(MyBase.Tables("Config_List_Data_SG"),Config_List_Data_SGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_List_Data_SG) Is Nothing) Then
                Me.tableConfig_List_Data_SG.InitVars
            End If
        End If
        Me.tableList_SG_Bushing = CType(MyBase.Tables("List_SG_Bushing"),List_SG_BushingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_SG_Bushing) Is Nothing) Then
                Me.tableList_SG_Bushing.InitVars
            End If
        End If
        Me.tableList_SG_Gauge = CType(MyBase.Tables("List_SG_Gauge"),List_SG_GaugeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_SG_Gauge) Is Nothing) Then
                Me.tableList_SG_Gauge.InitVars
            End If
        End If
        Me.tableList_SG_ShotCharge_Loads = CType(MyBase.Tables("List_SG_ShotCharge_Loads"),List_SG_ShotCharge_LoadsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_SG_ShotCharge_Loads) Is Nothing) Then
                Me.tableList_SG_ShotCharge_Loads.InitVars
            End If
        End If
        Me.tableList_SG_ShotWeight = CType(MyBase.Tables("List_SG_ShotWeight"),List_SG_ShotWeightDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_SG_ShotWeight) Is Nothing) Then
                Me.tableList_SG_ShotWeight.InitVars
            End If
        End If
        Me.tableLoaders_Log_SG = CType(MyBase.Tables("Loaders_Log_SG"),Loaders_Log_SGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoaders_Log_SG) Is Nothing) Then
                Me.tableLoaders_Log_SG.InitVars
            End If
        End If
        Me.tableWishlist = CType(MyBase.Tables("Wishlist"),WishlistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWishlist) Is Nothing) Then
                Me.tableWishlist.InitVars
            End If
        End If
        Me.tableList_SG_WAD = CType(MyBase.Tables("List_SG_WAD"),List_SG_WADDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_SG_WAD) Is Nothing) Then
                Me.tableList_SG_WAD.InitVars
            End If
        End If
        Me.tableList_SG_ShotType = CType(MyBase.Tables("List_SG_ShotType"),List_SG_ShotTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_SG_ShotType) Is Nothing) Then
                Me.tableList_SG_ShotType.InitVars
            End If
        End If
        Me.tableList_SG_Case = CType(MyBase.Tables("List_SG_Case"),List_SG_CaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_SG_Case) Is Nothing) Then
                Me.tableList_SG_Case.InitVars
            End If
        End If
        Me.tableqry_CFG_SR_PowderList = CType(MyBase.Tables("qry_CFG_SR_PowderList"),qry_CFG_SR_PowderListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqry_CFG_SR_PowderList) Is Nothing) Then
                Me.tableqry_CFG_SR_PowderList.InitVars
            End If
        End If
        Me.tableSearch_Fields = CType(MyBase.Tables("Search_Fields"),Search_FieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSearch_Fields) Is Nothing) Then
                Me.tableSearch_Fields.InitVars
            End If
        End If
        Me.tableList_SG_ShotType_Details = CType(MyBase.Tables("List_SG_ShotType_Details"),List_SG_ShotType_DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_SG_ShotType_Details) Is Nothing) Then
                Me.tableList_SG_ShotType_Details.InitVars
            End If
        End If
        Me.tableConfig_List_Powder_Data_SG_View = CType(MyBase.Tables("Config_List_Powder_Data_SG_View"),Config_List_Powder_Data_SG_ViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_List_Powder_Data_SG_View) Is Nothing) Then
                Me.tableConfig_List_Powder_Data_SG_View.InitVars
            End If
        End If
        Me.tableConfigList_Simple_SG = CType(MyBase.Tables("ConfigList_Simple_SG"),ConfigList_Simple_SGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfigList_Simple_SG) Is Nothing) Then
                Me.tableConfigList_Simple_SG.InitVars
            End If
        End If
        Me.tableList_SG_Bushing_Powder = CType(MyBase.Tables("List_SG_Bushing_Powder"),List_SG_Bushing_PowderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_SG_Bushing_Powder) Is Nothing) Then
                Me.tableList_SG_Bushing_Powder.InitVars
            End If
        End If
        Me.tableList_SG_Bushing_Shot = CType(MyBase.Tables("List_SG_Bushing_Shot"),List_SG_Bushing_ShotDataTable)
        If (initTable = true) Then
            If (Not (Me.tableList_SG_Bushing_Shot) Is Nothing) Then
                Me.tableList_SG_Bushing_Shot.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "MLLDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MLLDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_List_Data_NSG = New Config_List_Data_NSGDataTable()
        MyBase.Tables.Add(Me.tableConfig_List_Data_NSG)
        Me.tableConfig_List_Name = New Config_List_NameDataTable()
        MyBase.Tables.Add(Me.tableConfig_List_Name)
        Me.tableConfig_List_Powder_Data_NSG = New Config_List_Powder_Data_NSGDataTable()
        MyBase.Tables.Add(Me.tableConfig_List_Powder_Data_NSG)
        Me.tableConfig_List_Powder_Data_SG = New Config_List_Powder_Data_SGDataTable()
        MyBase.Tables.Add(Me.tableConfig_List_Powder_Data_SG)
        Me.tableGeneral_Ammunition_Type = New General_Ammunition_TypeDataTable()
        MyBase.Tables.Add(Me.tableGeneral_Ammunition_Type)
        Me.tableGeneral_Calibers = New General_CalibersDataTable()
        MyBase.Tables.Add(Me.tableGeneral_Calibers)
        Me.tableGeneral_Equipment = New General_EquipmentDataTable()
        MyBase.Tables.Add(Me.tableGeneral_Equipment)
        Me.tableGeneral_Powder = New General_PowderDataTable()
        MyBase.Tables.Add(Me.tableGeneral_Powder)
        Me.tableGeneral_Primer = New General_PrimerDataTable()
        MyBase.Tables.Add(Me.tableGeneral_Primer)
        Me.tableGeneral_Primer_Type = New General_Primer_TypeDataTable()
        MyBase.Tables.Add(Me.tableGeneral_Primer_Type)
        Me.tableGeneral_Suggested_Use = New General_Suggested_UseDataTable()
        MyBase.Tables.Add(Me.tableGeneral_Suggested_Use)
        Me.tableGun_Collection_Ammo = New Gun_Collection_AmmoDataTable()
        MyBase.Tables.Add(Me.tableGun_Collection_Ammo)
        Me.tableList_Bullets = New List_BulletsDataTable()
        MyBase.Tables.Add(Me.tableList_Bullets)
        Me.tableList_Bullets_Picture = New List_Bullets_PictureDataTable()
        MyBase.Tables.Add(Me.tableList_Bullets_Picture)
        Me.tableList_Bullets_SU = New List_Bullets_SUDataTable()
        MyBase.Tables.Add(Me.tableList_Bullets_SU)
        Me.tableList_Bullets_Type = New List_Bullets_TypeDataTable()
        MyBase.Tables.Add(Me.tableList_Bullets_Type)
        Me.tableList_Calibers = New List_CalibersDataTable()
        MyBase.Tables.Add(Me.tableList_Calibers)
        Me.tableList_Case = New List_CaseDataTable()
        MyBase.Tables.Add(Me.tableList_Case)
        Me.tableLoaders_Log_Firearms = New Loaders_Log_FirearmsDataTable()
        MyBase.Tables.Add(Me.tableLoaders_Log_Firearms)
        Me.tablePersonal_Information = New Personal_InformationDataTable()
        MyBase.Tables.Add(Me.tablePersonal_Information)
        Me.tableConfigList_Simple = New ConfigList_SimpleDataTable()
        MyBase.Tables.Add(Me.tableConfigList_Simple)
        Me.tableList_Bullets_Details = New List_Bullets_DetailsDataTable()
        MyBase.Tables.Add(Me.tableList_Bullets_Details)
        Me.tableList_Case_Details = New List_Case_DetailsDataTable()
        MyBase.Tables.Add(Me.tableList_Case_Details)
        Me.tableConfig_List_Powder_Data_NSG_View = New Config_List_Powder_Data_NSG_ViewDataTable()
        MyBase.Tables.Add(Me.tableConfig_List_Powder_Data_NSG_View)
        Me.tableLoaders_Log_NSG = New Loaders_Log_NSGDataTable()
        MyBase.Tables.Add(Me.tableLoaders_Log_NSG)
        Me.tableLoaders_Log_Ammunition = New Loaders_Log_AmmunitionDataTable()
        MyBase.Tables.Add(Me.tableLoaders_Log_Ammunition)
        Me.tableviewPrimerList = New viewPrimerListDataTable()
        MyBase.Tables.Add(Me.tableviewPrimerList)
        Me.tableLoaders_Log_Ammunition_Audit = New Loaders_Log_Ammunition_AuditDataTable()
        MyBase.Tables.Add(Me.tableLoaders_Log_Ammunition_Audit)
        Me.tableConfig_List_Data_SG = New Config_List_Data_SGDataTable()
        MyBase.Tables.Add(Me.tableConfig_List_Data_SG)
        Me.tableList_SG_Bushing = New List_SG_BushingDataTable()
        MyBase.Tables.Add(Me.tableList_SG_Bushing)
        Me.tableList_SG_Gauge = New List_SG_GaugeDataTable()
        MyBase.Tables.Add(Me.tableList_SG_Gauge)
        Me.tableList_SG_ShotCharge_Loads = New List_SG_ShotCharge_LoadsDataTable()
        MyBase.Tables.Add(Me.tableList_SG_ShotCharge_Loads)
        Me.tableList_SG_ShotWeight = New List_SG_ShotWeightDataTable()
        MyBase.Tables.Add(Me.tableList_SG_ShotWeight)
        Me.tableLoaders_Log_SG = New Loaders_Log_SGDataTable()
        MyBase.Tables.Add(Me.tableLoaders_Log_SG)
        Me.tableWishlist = New WishlistDataTable()
        MyBase.Tables.Add(Me.tableWishlist)
        Me.tableList_SG_WAD = New List_SG_WADDataTable()
        MyBase.Tables.Add(Me.tableList_SG_WAD)
        Me.tableList_SG_ShotType = New List_SG_ShotTypeDataTable()
        MyBase.Tables.Add(Me.tableList_SG_ShotType)
        Me.tableList_SG_Case = New List_SG_CaseDataTable()
        MyBase.Tables.Add(Me.tableList_SG_Case)
        Me.tableqry_CFG_SR_PowderList = New qry_CFG_SR_PowderListDataTable()
        MyBase.Tables.Add(Me.tableqry_CFG_SR_PowderList)
        Me.tableSearch_Fields = New Search_FieldsDataTable()
        MyBase.Tables.Add(Me.tableSearch_Fields)
        Me.tableList_SG_ShotType_Details = New List_SG_ShotType_DetailsDataTable()
        MyBase.Tables.Add(Me.tableList_SG_ShotType_Details)
        Me.tableConfig_List_Powder_Data_SG_View = New Config_List_Powder_Data_SG_ViewDataTable()
        MyBase.Tables.Add(Me.tableConfig_List_Powder_Data_SG_View)
        Me.tableConfigList_Simple_SG = New ConfigList_Simple_SGDataTable()
        MyBase.Tables.Add(Me.tableConfigList_Simple_SG)
        Me.tableList_SG_Bushing_Powder = New List_SG_Bushing_PowderDataTable()
        MyBase.Tables.Add(Me.tableList_SG_Bushing_Powder)
        Me.tableList_SG_Bushing_Shot = New List_SG_Bushing_ShotDataTable()
        MyBase.Tables.Add(Me.tableList_SG_Bushing_Shot)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConfig_List_Data_NSG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConfig_List_Name() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConfig_List_Powder_Data_NSG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConfig_List_Powder_Data_SG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeneral_Ammunition_Type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeneral_Calibers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeneral_Equipment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeneral_Powder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeneral_Primer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeneral_Primer_Type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeneral_Suggested_Use() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGun_Collection_Ammo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_Bullets() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_Bullets_Picture() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_Bullets_SU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_Bullets_Type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_Calibers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_Case() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLoaders_Log_Firearms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePersonal_Information() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConfigList_Simple() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_Bullets_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_Case_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConfig_List_Powder_Data_NSG_View() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLoaders_Log_NSG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLoaders_Log_Ammunition() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeviewPrimerList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLoaders_Log_Ammunition_Audit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConfig_List_Data_SG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_SG_Bushing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_SG_Gauge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_SG_ShotCharge_Loads() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_SG_ShotWeight() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLoaders_Log_SG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWishlist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_SG_WAD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_SG_ShotType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_SG_Case() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeqry_CFG_SR_PowderList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSearch_Fields() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeList_SG_ShotType_Details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As MLLDataSet = New MLLDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
