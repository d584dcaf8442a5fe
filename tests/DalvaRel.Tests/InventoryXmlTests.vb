''' <summary>
''' Exercises the XML export and import in Inventory_Export_Import for powder, powder bushings and
''' shot bushings. Round-trip tests export from one fresh database into a file in its Data folder,
''' then switch to another fresh database, which has its own folder and leaves the file in place.
''' They then import and compare rows. Import tests also pin down which values decide whether an
''' incoming row is already present, so that duplicates are skipped and new rows added.
''' </summary>
Public Class InventoryXmlTests

    Private ReadOnly Inventory As New Inventory_Export_Import

    ''' <summary>
    ''' Joins each row's values with "|" so whole rows compare as one string; a null cell joins as
    ''' an empty string.
    ''' </summary>
    Private Shared Function Rows(ByVal sSQL As String) As String()
        Return New BSDatabase().GetData(sSQL).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub Powder_ExportedThenImportedIntoAnotherDatabase()
        Dim sFile As String = Path.Combine(FreshDatabase(), "powder.xml")
        ' The apostrophe, ampersand, less-than and percent sign show that the text reaches the
        ' second database unchanged.
        Exec("INSERT INTO General_Powder(Manufacturer,Name,weightlbs,weightgn,Price,Notes,ePPP) VALUES('Hodgdon''s','H4350',8,56000,250.5,'A&B <1%',0.004)",
             "INSERT INTO General_Powder(Manufacturer,Name,weightlbs,weightgn,Price,Notes,ePPP) VALUES('IMR','4064',1,7000,40,'',0.006)")
        Inventory.XML_Generate_Powder_Export(sFile)
        FreshDatabase()
        Inventory.XML_Generate_Powder_Import(sFile)
        Assert.Equal({"Hodgdon's|H4350|8|56000|250.5|A&B <1%|0.004", "IMR|4064|1|7000|40||0.006"},
                     Rows("SELECT Manufacturer,Name,weightlbs,weightgn,Price,Notes,ePPP from General_Powder order by ID"))
    End Sub

    <Fact>
    Public Sub PowderImport_AddsARowWhenItsManufacturerOrNameIsNew()
        Dim sFile As String = Path.Combine(FreshDatabase(), "powder.xml")
        ' The file repeats one H4350 row and adds Varget under the same manufacturer.
        File.WriteAllText(sFile, "<Inventory><General_Powder><Manufacturer>Hodgdon</Manufacturer><Name>H4350</Name><weightlbs>1</weightlbs><weightgn>7000</weightgn><Price>30</Price><Notes></Notes><ePPP>0</ePPP></General_Powder>" &
                                 "<General_Powder><Manufacturer>Hodgdon</Manufacturer><Name>H4350</Name><weightlbs>1</weightlbs><weightgn>7000</weightgn><Price>30</Price><Notes></Notes><ePPP>0</ePPP></General_Powder>" &
                                 "<General_Powder><Manufacturer>Hodgdon</Manufacturer><Name>Varget</Name><weightlbs>1</weightlbs><weightgn>7000</weightgn><Price>30</Price><Notes></Notes><ePPP>0</ePPP></General_Powder></Inventory>")
        Inventory.XML_Generate_Powder_Import(sFile)
        ' The repeated row is added once, and Varget, new by name, is added too.
        Assert.Equal({"Hodgdon|H4350", "Hodgdon|Varget"}, Rows("SELECT Manufacturer,Name from General_Powder order by ID"))
        ' Import also stamps sync_lastupdate, which the file does not carry.
        Assert.NotEqual("", Rows("SELECT sync_lastupdate from General_Powder")(0))
    End Sub

    <Fact>
    Public Sub PowderBushings_ExportedThenImportedIntoAnotherDatabase()
        Dim sFile As String = Path.Combine(FreshDatabase(), "bushings.xml")
        Exec("INSERT INTO List_SG_Bushing_Powder(Manufacturer,sName,sCharge,sType,PowderName) VALUES('Lee''s','30','18 & 19','Bar <1','Clays & more')")
        Inventory.XML_Generate_Bushings_Powder_Export(sFile)
        FreshDatabase()
        Inventory.XML_Generate_Bushings_Powder_Import(sFile)
        ' A second import of the same file adds nothing, so one row remains.
        Inventory.XML_Generate_Bushings_Powder_Import(sFile)
        Assert.Equal({"Lee's|30|18 & 19|Bar <1|Clays & more"}, Rows("SELECT Manufacturer,sName,sCharge,sType,PowderName from List_SG_Bushing_Powder"))
    End Sub

    <Fact>
    Public Sub PowderBushingImport_AddsARowWhenAnyCheckedValueIsNew()
        Dim sFile As String = Path.Combine(FreshDatabase(), "bushings.xml")
        ' MEC matches both incoming rows on Manufacturer, sName and sCharge.
        Exec("INSERT INTO List_SG_Bushing_Powder(Manufacturer,sName,sCharge,sType,PowderName) VALUES('MEC','30','18.5','Bar','Red Dot')")
        File.WriteAllText(sFile, "<Inventory><List_SG_Bushing_Powder><Manufacturer>MEC</Manufacturer><sName>30</sName><sCharge>18.5</sCharge><sType>Other</sType><PowderName>Red Dot</PowderName></List_SG_Bushing_Powder>" &
                                 "<List_SG_Bushing_Powder><Manufacturer>MEC</Manufacturer><sName>30</sName><sCharge>18.5</sCharge><sType>Bar</sType><PowderName>Clays</PowderName></List_SG_Bushing_Powder></Inventory>")
        Inventory.XML_Generate_Bushings_Powder_Import(sFile)
        ' The first incoming row differs only in sType and is skipped, so sType is not compared;
        ' the second has a new PowderName and is added after Red Dot.
        Assert.Equal({"Red Dot", "Clays"}, Rows("SELECT PowderName from List_SG_Bushing_Powder order by ID"))
    End Sub

    <Fact>
    Public Sub ShotBushings_ExportedThenImportedIntoAnotherDatabase()
        Dim sFile As String = Path.Combine(FreshDatabase(), "shot.xml")
        Exec("INSERT INTO List_SG_Bushing_Shot(Manufacturer,sName,sCharge,sType) VALUES('Lee''s','1 1/8','1.125','Lead & steel')",
             "INSERT INTO List_SG_Bushing_Shot(Manufacturer,sName,sCharge,sType) VALUES('MEC','7/8','0.875','Lead')")
        Inventory.XML_Generate_Bushings_Shot_Export(sFile)
        FreshDatabase()
        ' The target already holds MEC 7/8 0.875 with a different sType.
        Exec("INSERT INTO List_SG_Bushing_Shot(Manufacturer,sName,sCharge,sType) VALUES('MEC','7/8','0.875','Steel')")
        Inventory.XML_Generate_Bushings_Shot_Import(sFile)
        ' The exported MEC row matches on the other values and is skipped despite its sType, and
        ' the Lee's row is added after the existing one.
        Assert.Equal({"MEC|7/8|0.875|Steel", "Lee's|1 1/8|1.125|Lead & steel"}, Rows("SELECT Manufacturer,sName,sCharge,sType from List_SG_Bushing_Shot order by ID"))
    End Sub

End Class
