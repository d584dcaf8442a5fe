''' <summary>
''' Checks BSDatabase and the lookup, count and text helpers of GlobalFunctions against a fresh
''' database for each test. Each test seeds rows with Exec, calls the helpers and compares their
''' results, and several read the log through Logged to see what a failing statement wrote. The
''' constructor calls FreshDatabase, so IDs start at 1 and the log file stays absent until something
''' is logged, which Logged reports as "".
''' </summary>
Public Class DatabaseTests

    Private ReadOnly MyGlobal As New GlobalFunctions

    Public Sub New()
        FreshDatabase()
    End Sub

    <Fact>
    Public Sub BSDatabase_RunsAnActionQueryAndFillsATable()
        Exec("INSERT INTO List_Calibers(Cal) VALUES('.308 Win')", "INSERT INTO List_Calibers(Cal) VALUES('12 ga')")
        Dim Table As DataTable = New BSDatabase().GetData("SELECT Cal from List_Calibers order by ID")
        Assert.Equal({".308 Win", "12 ga"}, Table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Cal"))))
        ' An empty log shows that neither the inserts nor the select failed.
        Assert.Equal("", Logged())
    End Sub

    <Fact>
    Public Sub BSDatabase_LogsAFailedStatementWithItsSqlAndReturnsAnEmptyTable()
        ' Both statements target a missing table. ConnExec logs its failure together with the SQL,
        ' and GetData logs its SQL and still returns a table with no rows instead of throwing.
        Exec("INSERT INTO NoSuchTable(Cal) VALUES('x')")
        Assert.Equal(0, New BSDatabase().GetData("SELECT * from NoSuchTable").Rows.Count)
        Dim sLog As String = Logged()
        Assert.Contains("MLL.BSDatabase.ConnExec::", sLog)
        Assert.Contains("ConnExec.strSQL=INSERT INTO NoSuchTable(Cal) VALUES('x')", sLog)
        Assert.Contains("GetData.SQL=SELECT * from NoSuchTable", sLog)
    End Sub

    <Fact>
    Public Sub DatabaseVersion_IsTheNewestRowsVersionOrZero()
        Assert.Equal(0.0, MyGlobal.DatabaseVersion())
        Exec("INSERT INTO DB_Version(dbver) VALUES(2.5)", "INSERT INTO DB_Version(dbver) VALUES(1.5)")
        ' 1.5 was inserted after 2.5, so the newest row wins over the larger value.
        Assert.Equal(1.5, MyGlobal.DatabaseVersion())
    End Sub

    <Fact>
    Public Sub LookUps_FindRecordsByNameAndID()
        ' Doubled quotes store Ball 'M2' and O'Hara 870. The lookups below are passed the plain
        ' text, so they must quote it themselves for these matches to succeed.
        Exec("INSERT INTO General_Ammunition_Type(FType) VALUES('Ball ''M2''')",
             "INSERT INTO List_SG_ShotCharge_Loads(Name) VALUES('1 1/8 oz')",
             "INSERT INTO List_SG_Gauge(ga) VALUES('12')",
             "INSERT INTO Config_List_Name(ConfigName) VALUES('Trap load')",
             "INSERT INTO Loaders_Log_Firearms(MGCID,FullName,Manu,Model,Cal,Barrel,SerialNo,GType) VALUES(0,'O''Hara 870','Rem','870','12 ga','28in','X1','Shotgun')")
        Assert.True(MyGlobal.ObjectExistsinDB("Ball 'M2'", "FType", "General_Ammunition_Type"))
        ' Matching is exact: "Ball" does not find "Ball 'M2'".
        Assert.False(MyGlobal.ObjectExistsinDB("Ball", "FType", "General_Ammunition_Type"))
        Assert.True(MyGlobal.ObjectExistsinDB(1, "ID", "List_SG_Gauge"))
        Assert.False(MyGlobal.ObjectExistsinDB(2, "ID", "List_SG_Gauge"))
        Assert.Equal(1L, MyGlobal.GetAmmoTypeID("Ball 'M2'"))
        Assert.Equal(1L, MyGlobal.GetAmmoTypeIDSG("1 1/8 oz"))
        Assert.Equal("1 1/8 oz", MyGlobal.GetAmmoTypeName_SG(1))
        Assert.Equal(1L, MyGlobal.GetGaugeID("12"))
        ' A name with no row gives ID 0, and GetTitle gives "N/A" for a missing ID.
        Assert.Equal(0L, MyGlobal.GetGaugeID("20"))
        Assert.Equal("Trap load", MyGlobal.GetTitle(1))
        Assert.Equal("N/A", MyGlobal.GetTitle(2))
        Assert.Equal(1L, MyGlobal.GetFirearmID("O'Hara 870"))
        ' MGCID starts at 7 so the test shows it is overwritten with the stored 0; every ByRef
        ' argument is filled from the row.
        Dim MGCID As Long = 7, FullName As String = "", Manu As String = "", Model As String = "", Cal As String = "", Barrel As String = "", SerialNo As String = "", GType As String = ""
        MyGlobal.GetFirearmDetails(1, MGCID, FullName, Manu, Model, Cal, Barrel, SerialNo, GType)
        Assert.Equal({"0", "O'Hara 870", "Rem", "870", "12 ga", "28in", "X1", "Shotgun"}, {CStr(MGCID), FullName, Manu, Model, Cal, Barrel, SerialNo, GType})
    End Sub

    <Fact>
    Public Sub LookUps_GiveTheirDefaultsForNullsAndFailedQueries()
        Exec("INSERT INTO Config_List_Name(ConfigName) VALUES(NULL)", "INSERT INTO Loaders_Log_Firearms(FullName) VALUES('Bare')")
        ' A null ConfigName gives "0", unlike the "N/A" for a missing row.
        Assert.Equal("0", MyGlobal.GetTitle(1))
        Dim Manu As String = "kept"
        ' Only FullName is set on this row, so the null Manu column leaves the caller's value
        ' untouched.
        MyGlobal.GetFirearmDetails(1, Manu:=Manu)
        Assert.Equal("kept", Manu)
        ' A query on a missing table yields 0 or False, and GetID logs its failure under its own
        ' name.
        Assert.Equal(0L, MyGlobal.GetID("SELECT ID from NoSuchTable"))
        Assert.False(MyGlobal.ObjectExistsinDB("x", "Name", "NoSuchTable"))
        Assert.Contains("LoadersClass.GlobalFunctions.GetID::", Logged())
    End Sub

    <Fact>
    Public Sub GetCaliberID_AddsTheCaliberOnlyWhenAsked()
        ' Without the flag, an unknown caliber gives 0 and adds no row.
        Assert.Equal(0L, MyGlobal.GetCaliberID("7mm-08 Rem"))
        Assert.Equal(0, New BSDatabase().GetData("SELECT ID from List_Calibers").Rows.Count)
        Dim lID As Long = MyGlobal.GetCaliberID("7mm-08 Rem", True)
        Assert.NotEqual(0L, lID)
        Assert.Equal(lID, MyGlobal.GetCaliberID("7mm-08 Rem"))
        ' Asking to add a caliber that already exists returns its ID without adding a second row;
        ' a name with an apostrophe can also be added.
        Assert.Equal(lID, MyGlobal.GetCaliberID("7mm-08 Rem", True))
        Assert.Equal(1, New BSDatabase().GetData("SELECT ID from List_Calibers").Rows.Count)
        Assert.NotEqual(0L, MyGlobal.GetCaliberID("6.5 Creed'moor", True))
    End Sub

    <Fact>
    Public Sub InventoryTotals_CountAndSumTheirTables()
        ' Empty tables give zero counts and "0.00" for the cost.
        Assert.Equal({0L, 0L, 0L}, {MyGlobal.CountFirearms(), MyGlobal.CountReadyToUseAmmo(), MyGlobal.TotalConfigByCal(3)})
        Assert.Equal("0.00", MyGlobal.TotalCost_Equipment())
        Exec("INSERT INTO Loaders_Log_Firearms(MGCID,FullName) VALUES(0,'A')", "INSERT INTO Loaders_Log_Firearms(MGCID,FullName) VALUES(0,'B')",
             "INSERT INTO Loaders_Log_Firearms(MGCID,FullName) VALUES(4,'C')",
             "INSERT INTO Loaders_Log_Ammunition(Qty) VALUES(50)", "INSERT INTO Loaders_Log_Ammunition(Qty) VALUES(20)",
             "INSERT INTO General_Equipment(Name,Cost) VALUES('Press','120.5')", "INSERT INTO General_Equipment(Name,Cost) VALUES('Scale','30')",
             "INSERT INTO Config_List_Name(ConfigName) VALUES('A')", "INSERT INTO Config_List_Name(ConfigName) VALUES('B')",
             "INSERT INTO Config_List_Data_NSG(CLNID,CALID) VALUES(1,3)", "INSERT INTO Config_List_Data_NSG(CLNID,CALID) VALUES(2,4)")
        ' Of three firearms, only the two with MGCID 0 count. Ammunition sums Qty, 50 + 20 = 70,
        ' and caliber 3 has one config.
        Assert.Equal({2L, 70L, 1L}, {MyGlobal.CountFirearms(), MyGlobal.CountReadyToUseAmmo(), MyGlobal.TotalConfigByCal(3)})
        ' Costs '120.5' and '30' are stored as text yet sum to 150.5, shown with two decimals.
        Assert.Equal("150.50", MyGlobal.TotalCost_Equipment())
    End Sub

    <Fact>
    Public Sub ShotgunChecks_FollowTheConfigsOfACaliber()
        Exec("INSERT INTO Config_List_Name(ConfigName,IsShotGun) VALUES('SG',1)", "INSERT INTO Config_List_Data_SG(CLNID,ATID) VALUES(1,5)",
             "INSERT INTO Config_List_Name(ConfigName,IsShotGun) VALUES('Rifle',0)", "INSERT INTO Config_List_Data_NSG(CLNID,CALID) VALUES(2,6)",
             "INSERT INTO List_SG_ShotType_Details(Name,IsSlug) VALUES('Slug',1)", "INSERT INTO List_SG_ShotType_Details(Name,IsSlug) VALUES('#8',0)")
        ' The shotgun config links ATID 5 and the rifle config CALID 6, so 5 counts as shotgun and
        ' 6 does not; 7, used by no config, counts as not in a shotgun config.
        Assert.True(MyGlobal.IsShotGunCOnfig(5))
        Assert.False(MyGlobal.IsShotGunCOnfig(6))
        Assert.False(MyGlobal.IsNotInShotgunConfigbyCal(5))
        Assert.True(MyGlobal.IsNotInShotgunConfigbyCal(6))
        Assert.True(MyGlobal.IsNotInShotgunConfigbyCal(7))
        ' IsSlugConfig takes the shot type ID as text, and row 1 is the slug.
        Assert.True(MyGlobal.IsSlugConfig("1"))
        Assert.False(MyGlobal.IsSlugConfig("2"))
        Assert.False(MyGlobal.IsSlugConfig("abc"))
        ' "abc" is not a number, so the call logs error 13, VB's type mismatch, and returns False.
        Assert.Contains("LoadersClass.GlobalFunctions.IsSlugConfig::13::", Logged())
    End Sub

    <Fact>
    Public Sub XmlText_IsEscapedAndBackAsItWas()
        ' Ampersand and less-than are escaped, but the apostrophe is kept; FormatFromXML turns
        ' &amp; back into &.
        Assert.Equal("A &amp; B's &lt;1", MyGlobal.FormatForXML("A & B's <1"))
        Assert.Equal("A & B's", MyGlobal.FormatFromXML("A &amp; B's"))
    End Sub

End Class
