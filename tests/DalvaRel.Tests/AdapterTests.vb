Imports DalvaRel.MLLDataSetTableAdapters

Public Class AdapterTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts on its own empty copy of the
    ''' database, where autonumber IDs begin at 1; the foreign keys seeded below rely on that.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
    End Sub

    ''' <summary>
    ''' Reads one column from every row as text, keeping the table's row order so the assertions
    ''' also check sorting; a null cell would make CStr throw.
    ''' </summary>
    Private Shared Function Column(ByVal Table As DataTable, ByVal sColumn As String) As String()
        Return Table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(sColumn))).ToArray()
    End Function

    ''' <summary>
    ''' Works in memory only: adding a row must raise the typed RowChanged event with that same row,
    ''' the typed indexer must return it, and its ga value must survive a GetXml and ReadXml round
    ''' trip into a second data set.
    ''' </summary>
    <Fact>
    Public Sub MLLDataSet_HoldsTypedTablesWithChangeEventsAndSchema()
        Dim Data As New MLLDataSet
        Dim Changed As MLLDataSet.List_SG_GaugeRow = Nothing
        AddHandler Data.List_SG_Gauge.List_SG_GaugeRowChanged, Sub(sender, e) Changed = e.Row
        Dim Row As MLLDataSet.List_SG_GaugeRow = Data.List_SG_Gauge.NewList_SG_GaugeRow()
        Row("ga") = "12"
        Data.List_SG_Gauge.Rows.Add(Row)
        Assert.Same(Row, Changed)
        Assert.Same(Row, Data.List_SG_Gauge(0))
        Assert.Equal(45, Data.Tables.Count)
        Dim Copy As New MLLDataSet
        Copy.ReadXml(New StringReader(Data.GetXml()))
        Assert.Equal("12", Copy.List_SG_Gauge(0)("ga"))
        Assert.Contains("ConfigList_Simple_SG", Data.GetXmlSchema())
    End Sub

    <Fact>
    Public Sub ConfigLists_FilterTheirCaliberByFlag()
        ' Config IDs follow insert order: Zeta 1, Alpha 2, Other 3, Trap 4. Zeta is personal and
        ' active, and Alpha is non-personal, inactive and a favourite; both are on caliber 3.
        ' Other sits on caliber 4, and Trap is the only shotgun config, linked through
        ' Config_List_Data_SG with ATID 3.
        Exec("INSERT INTO Config_List_Name(ConfigName,IsPersonal,IsActive,IsFav) VALUES('Zeta',1,1,0)", "INSERT INTO Config_List_Data_NSG(CLNID,CALID) VALUES(1,3)",
             "INSERT INTO Config_List_Name(ConfigName,IsPersonal,IsActive,IsFav) VALUES('Alpha',0,0,1)", "INSERT INTO Config_List_Data_NSG(CLNID,CALID) VALUES(2,3)",
             "INSERT INTO Config_List_Name(ConfigName,IsPersonal,IsActive,IsFav) VALUES('Other',1,1,1)", "INSERT INTO Config_List_Data_NSG(CLNID,CALID) VALUES(3,4)",
             "INSERT INTO Config_List_Name(ConfigName,IsPersonal,IsActive,IsFav,IsShotGun) VALUES('Trap',1,1,1,1)", "INSERT INTO Config_List_Data_SG(CLNID,ATID) VALUES(4,3)")
        Dim Configs As New ConfigList_SimpleTableAdapter
        ' Trap is left out as a shotgun config, and the rest come back sorted by name rather than
        ' by insert order.
        Assert.Equal({"Alpha", "Other", "Zeta"}, Column(Configs.GetData(), "ConfigName"))
        Assert.Equal({"Alpha", "Zeta"}, Column(Configs.GetDataBy_Caliber(3), "ConfigName"))
        ' Each flag query keeps only caliber 3's configs, so Other never appears: Active and
        ' Personal give Zeta, and the other three give Alpha.
        Assert.Equal({"Zeta"}, Column(Configs.GetDataBy_Active(3), "ConfigName"))
        Assert.Equal({"Alpha"}, Column(Configs.GetDataBy_Inactive(3), "ConfigName"))
        Assert.Equal({"Alpha"}, Column(Configs.GetDataBy_Fav(3), "ConfigName"))
        Assert.Equal({"Zeta"}, Column(Configs.GetDataBy_Personal(3), "ConfigName"))
        Assert.Equal({"Alpha"}, Column(Configs.GetDataBy_NonPersonal(3), "ConfigName"))
        Dim Table As New MLLDataSet.ConfigList_SimpleDataTable
        ' FillBy_Caliber returns the number of rows filled: one, Other, for caliber 4.
        Assert.Equal(1, Configs.FillBy_Caliber(Table, 4))
        Dim Shotgun As New ConfigList_Simple_SGTableAdapter
        ' The shotgun adapter lists only Trap and matches its caliber argument against ATID 3, so
        ' the Inactive and NonPersonal queries and caliber 4 come back empty.
        Assert.Equal({"Trap"}, Column(Shotgun.GetData(), "ConfigName"))
        Assert.Equal({"Trap"}, Column(Shotgun.GetDataBy_Caliber(3), "ConfigName"))
        Assert.Equal({"Trap"}, Column(Shotgun.GetDataBy_Active(3), "ConfigName"))
        Assert.Empty(Column(Shotgun.GetDataBy_Inactive(3), "ConfigName"))
        Assert.Equal({"Trap"}, Column(Shotgun.GetDataBy_Fav(3), "ConfigName"))
        Assert.Equal({"Trap"}, Column(Shotgun.GetDataBy_Personal(3), "ConfigName"))
        Assert.Empty(Column(Shotgun.GetDataBy_NonPersonal(3), "ConfigName"))
        Assert.Empty(Column(Shotgun.GetDataBy_Caliber(4), "ConfigName"))
    End Sub

    <Fact>
    Public Sub Bullets_ListReferenceInStockAndOutOfStockInEachOrder()
        ' Caliber IDs are '308' = 1 and '223' = 2. Sierra is in stock, Hornady has no stock but a
        ' price, and Barnes has neither stock nor price.
        Exec("INSERT INTO List_Calibers(Cal) VALUES('308')", "INSERT INTO List_Calibers(Cal) VALUES('223')",
             "INSERT INTO General_Ammunition_Type(FType) VALUES('Rifle')",
             "INSERT INTO List_Bullets(Manufacturer,Name,Qty,Price,Bullet_Type,CID,Weight) VALUES('Sierra','MatchKing',100,40,1,1,'168')",
             "INSERT INTO List_Bullets(Manufacturer,Name,Qty,Price,Bullet_Type,CID,Weight) VALUES('Hornady','ELD',0,35,1,2,'75')",
             "INSERT INTO List_Bullets(Manufacturer,Name,Qty,Price,Bullet_Type,CID,Weight) VALUES('Barnes','TSX',0,0,1,1,'130')")
        Dim Bullets As New List_Bullets_DetailsTableAdapter
        Assert.Equal({"Barnes", "Hornady", "Sierra"}, Column(Bullets.GetData(), "Manufacturer"))
        ' The reference list holds the row with Qty and Price both 0, the in-stock list the row
        ' with Qty above 0, and the out-of-stock list the row with Qty 0 and a price.
        Assert.Equal({"Barnes"}, Column(Bullets.GetDataBy_Reference(), "Manufacturer"))
        Assert.Equal({"Sierra"}, Column(Bullets.GetDataByINSManu(), "Manufacturer"))
        Assert.Equal({"Hornady"}, Column(Bullets.GetDataByOOSCalibers(), "Manufacturer"))
        ' Cal comes from List_Calibers through CID, one entry per bullet, so '308' appears twice.
        Assert.Equal({"223", "308", "308"}, Column(Bullets.GetDataByAllCalibers(), "Cal"))
        ' Weight is text, so it sorts as strings: "130", "168", then "75".
        Assert.Equal({"130", "168", "75"}, Column(Bullets.GetDataByAllWeight(), "Weight"))
        ' Sorted by ascending price: 0, 35, 40.
        Assert.Equal({"Barnes", "Hornady", "Sierra"}, Column(Bullets.GetDataByAllPrice(), "Manufacturer"))
    End Sub

    <Fact>
    Public Sub Cases_ListReferenceInStockAndOutOfStockInEachOrder()
        ' Same pattern as the bullets: Lapua is in stock, Lake City is out of stock with a price,
        ' and Federal has neither stock nor price.
        Exec("INSERT INTO List_Calibers(Cal) VALUES('308')", "INSERT INTO List_Calibers(Cal) VALUES('223')",
             "INSERT INTO List_Case(Manufacturer,Name,Qty,Price,CID,TimesUsed,ttl) VALUES('Lapua','Brass',50,90,1,3,'2.015')",
             "INSERT INTO List_Case(Manufacturer,Name,Qty,Price,CID,TimesUsed,ttl) VALUES('Lake City','Brass',0,20,2,1,'1.760')",
             "INSERT INTO List_Case(Manufacturer,Name,Qty,Price,CID,TimesUsed,ttl) VALUES('Federal','Brass',0,0,1,0,'2.015')")
        Dim Cases As New List_Case_DetailsTableAdapter
        Assert.Equal(3, Cases.GetData().Rows.Count)
        Assert.Equal({"Federal"}, Column(Cases.GetDataBy_Reference(), "Manufacturer"))
        Assert.Equal({"Lapua"}, Column(Cases.GetDataByINSCaliber(), "Manufacturer"))
        Assert.Equal({"Lake City"}, Column(Cases.GetDataByOOSCaliber(), "Manufacturer"))
        ' TimesUsed 0, 1, 3 and Price 0, 20, 90 both ascend in the order Federal, Lake City,
        ' Lapua.
        Assert.Equal({"Federal", "Lake City", "Lapua"}, Column(Cases.GetDataByAllTimesUsed(), "Manufacturer"))
        Assert.Equal({"Federal", "Lake City", "Lapua"}, Column(Cases.GetDataByAllPrice(), "Manufacturer"))
    End Sub

    <Fact>
    Public Sub Primers_ListReferenceConfigListInStockAndOutOfStock()
        ' Primer type 1 is 'Large Rifle' and type 2 is '209 Shotshell'. CCI is in stock,
        ' Winchester and Federal have Qty 0, and only Federal also has Price 0.
        Exec("INSERT INTO General_Primer_Type(Name) VALUES('Large Rifle')", "INSERT INTO General_Primer_Type(Name) VALUES('209 Shotshell')",
             "INSERT INTO General_Primer(Manufacturer,Name,Primer_Type,Qty,Price) VALUES('CCI','BR-2',1,1000,80)",
             "INSERT INTO General_Primer(Manufacturer,Name,Primer_Type,Qty,Price) VALUES('Winchester','209',2,0,60)",
             "INSERT INTO General_Primer(Manufacturer,Name,Primer_Type,Qty,Price) VALUES('Federal','209A',2,0,0)")
        Dim Primers As New viewPrimerListTableAdapter
        Assert.Equal(3, Primers.GetData().Rows.Count)
        ' Expects Federal then Winchester, the two rows that share type 2 and have Qty 0.
        Assert.Equal({"Federal", "Winchester"}, Column(Primers.GetDataBy_CFG_List(), "Manufacturer"))
        Assert.Equal({"Federal"}, Column(Primers.GetDataBy_Reference(), "Manufacturer"))
        Assert.Equal({"CCI"}, Column(Primers.GetDataByInManu(), "Manufacturer"))
        Assert.Equal({"Winchester"}, Column(Primers.GetDataByOutPrice(), "Manufacturer"))
        ' Prices 0, 60 and 80 give Federal, Winchester, CCI.
        Assert.Equal({"Federal", "Winchester", "CCI"}, Column(Primers.GetDataByAllPrice(), "Manufacturer"))
        ' PrimerType holds the type's name sorted as text, where "2" comes before "L".
        Assert.Equal({"209 Shotshell", "209 Shotshell", "Large Rifle"}, Column(Primers.GetDataByAllPriType(), "PrimerType"))
    End Sub

End Class
