' Wraps lookups, counts and existence checks against the loader database behind functions that
' each return one value, plus two small text helpers for XML. Each database method makes its own
' BSDatabase, calls ConnectDB, runs an OdbcCommand on its Conn, reads through an OdbcDataReader,
' then closes the reader and calls CloseDB. Where a query can return several rows, the read loop
' keeps overwriting the result, so the last row read wins. Errors are caught and logged through
' BSFileSystem.LogFile to MyLogFile (DatabaseVersion uses LogError instead), and the caller gets
' the method's starting value. Helpers such as GetTitle, GetAmmoTypeID, GetCaliberID and
' IsShotGunCOnfig only build SQL text and pass it to GetName, GetID or ObjectExistsinDB.
Imports System.Data.Odbc

Namespace LoadersClass
Public Class GlobalFunctions

  ''' <summary>
  ''' Returns the dbver value of the DB_Version row with the highest ID. An empty table and any
  ''' failure both give 0.0, so a caller cannot tell them apart from the result alone.
  ''' </summary>
  Public Function DatabaseVersion() As Double
    Dim sReturn As Double = 0.0
    Try

      Dim MyDB As New BSDatabase
      Dim oCmd As OdbcCommand
      Dim oRS As OdbcDataReader

      ' TOP 1 with ORDER BY ID DESC yields at most one row, so the read loop below runs at most
      ' once.
      Dim sSQL As String = "SELECT top 1 dbver from DB_Version order by ID Desc"
      MyDB.ConnectDB()
      oCmd = New OdbcCommand(sSQL, MyDB.Conn)
      oRS = oCmd.ExecuteReader
      If oRS.HasRows Then
        Do While oRS.Read
          ' CDbl on a NULL dbver throws InvalidCastException, which lands in the Catch and returns
          ' 0.0.
          sReturn = CDbl(oRS.Item("dbver"))
        Loop
      Else
        sReturn = 0.0
      End If
      oRS.Close()
      oRS = Nothing
      MyDB.CloseDB()
      MyDB = Nothing
    Catch ex As Exception
      LogError("LoadersClass.GlobablFunctions", "DatabaseVersion", Err.Number, ex.Message.ToString)
      sReturn = 0.0
    End Try
    Return sReturn
  End Function

  ''' <summary>
  ''' Reports whether any row of strTable has strField equal to strObject. The field and table names
  ''' are joined into the SQL text and only the value is bound, so ("9mm", "cal", "List_Calibers")
  ''' runs "SELECT cal from List_Calibers where cal=?" with "9mm" bound.
  ''' </summary>
  Public Function ObjectExistsinDB(strObject As String, strField As String, strTable As String) As Boolean
    Dim bReturn As Boolean
    Try
      bReturn = False

      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim SQL As String = "SELECT " & strField & " from " & strTable & " where " & strField & "=?"
      Dim oCmd As New OdbcCommand(SQL, MyDB.Conn)
      ' ODBC binds parameters by position to each ? in order, so the "@value" name plays no part
      ' in matching. A Nothing value is sent as an empty string.
      oCmd.Parameters.AddWithValue("@value", If(strObject, ""))
      Dim oRS As OdbcDataReader = oCmd.ExecuteReader
      ' Only HasRows is checked and no row is read, so one match and many matches both give True.
      If oRS.HasRows Then
        bReturn = True
      Else
        bReturn = False
      End If
      oRS.Close()
      oCmd = Nothing
      MyDB.CloseDB()

      Return bReturn
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "ObjectsExistinDB(String)"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
  End Function

  ''' <summary>
  ''' Integer overload: the value is written into the SQL as a number, so (12, "Id",
  ''' "qry_ConfigCal_SG") runs "SELECT Id from qry_ConfigCal_SG where Id=12". On failure it also
  ''' ends with False.
  ''' </summary>
  Public Function ObjectExistsinDB(strObject As Integer, strField As String, strTable As String) As Boolean
    Dim bReturn As Boolean
    Try
      bReturn = False

      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim SQL As String = "SELECT " & strField & " from " & strTable & " where " & strField & "=" & strObject & ""
      Dim oCmd As New OdbcCommand(SQL, MyDB.Conn)
      Dim oRS As OdbcDataReader = oCmd.ExecuteReader
      If oRS.HasRows Then
        bReturn = True
      Else
        bReturn = False
      End If
      oRS.Close()
      oCmd = Nothing
      MyDB.CloseDB()

      Return bReturn
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "ObjectsExistinDB(Intenger)"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
  End Function

#Region "List Functions - LOad"

#Region "List Functions - Get"
  ''' <summary>
  ''' Runs the caller's SQL and returns the sField column of the last row read, or 0 when there are
  ''' no rows. A NULL in that column cannot be converted to Long, so the exception is logged and the
  ''' function ends with Long's default, 0.
  ''' </summary>
  Public Function GetID(ByVal SQL As String, Optional ByVal sField As String = "ID") As Long
    Try
      Dim nID As Long = 0

      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim oCmd As New OdbcCommand(SQL, MyDB.Conn)
      Dim oRS As OdbcDataReader = oCmd.ExecuteReader
      If oRS.HasRows Then
        Do While oRS.Read
          nID = oRS.Item(sField)
        Loop
      Else
        nID = 0
      End If
      oRS.Close()
      oCmd = Nothing
      MyDB.CloseDB()

      Return nID
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "GetID"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
  End Function

  ''' <summary>
  ''' Returns the strValue column of the last row as text. It gives "N/A" when there are no rows or
  ''' an error occurs before any row is read, and "0" when the column is NULL, since the Integer 0
  ''' becomes a String on assignment.
  ''' </summary>
  Public Function GetName(ByVal SQL As String, ByVal strValue As String) As String
    Dim sReturn As String = "N/A"
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim oCmd As New OdbcCommand(SQL, MyDB.Conn)
      Dim oRS As OdbcDataReader = oCmd.ExecuteReader
      If oRS.HasRows Then
        Do While oRS.Read
          If Not IsDBNull(oRS.Item(strValue)) Then
            sReturn = oRS.Item(strValue)
          Else
            sReturn = 0
          End If
        Loop
      Else
        sReturn = "N/A"
      End If
      oRS.Close()
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "GetName"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
    Return sReturn
  End Function

  ''' <summary>
  ''' Counts Loaders_Log_Firearms rows whose MGCID is 0. COUNT(*) always returns exactly one row, so
  ''' the loop runs once.
  ''' </summary>
  Public Function CountFirearms() As Integer
    Dim iNum As Integer = 0
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim oCmd As OdbcCommand
      Dim oRS As OdbcDataReader

      Dim sSQL As String = "SELECT Count(*) as Total from Loaders_Log_Firearms where MGCID=0"
      oCmd = New OdbcCommand(sSQL, MyDB.Conn)
      oRS = oCmd.ExecuteReader
      Do While oRS.Read
        iNum = CInt(oRS.Item("Total"))
      Loop
      oRS.Close()
      oRS = Nothing
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "CountFirearms"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
    Return iNum
  End Function

  ''' <summary>
  ''' Totals the Qty column across Loaders_Log_Ammunition.
  ''' </summary>
  Public Function CountReadyToUseAmmo() As Long
    Dim iNum As Long = 0
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim oCmd As OdbcCommand
      Dim oRS As OdbcDataReader

      Dim sSQL As String = "SELECT Sum(Qty) as Total from Loaders_Log_Ammunition"
      oCmd = New OdbcCommand(sSQL, MyDB.Conn)
      oRS = oCmd.ExecuteReader
      Do While oRS.Read
        ' SUM over an empty table returns NULL, and this check keeps the result at 0 in that case.
        If Not IsDBNull(oRS.Item("Total")) Then
          iNum = CLng(oRS.Item("Total"))
        End If
      Loop
      oRS.Close()
      oRS = Nothing
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "CountReadyToUseAmmo"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
    Return iNum
  End Function

  ''' <summary>
  ''' Looks up ConfigName by ID through GetName, so an unknown ID gives "N/A".
  ''' </summary>
  Public Function GetTitle(ByVal lngID As Long) As String
    Dim sReturn As String = ""
    sReturn = GetName("SELECT * from Config_List_Name where ID=" & lngID, "ConfigName")
    Return sReturn
  End Function

  ''' <summary>
  ''' sName is untyped, and concatenating "" turns Nothing into an empty string. Doubling single
  ''' quotes keeps a name such as O'Neil as one SQL literal, 'O''Neil'. A miss returns 0, as GetID
  ''' does.
  ''' </summary>
  Public Function GetAmmoTypeID(sName) As Long
    Dim lngReturn As Long = 0
    lngReturn = GetID("SELECT ID from General_Ammunition_Type where FType='" & Replace(sName & "", "'", "''") & "'")
    Return lngReturn
  End Function

  ''' <summary>
  ''' Same lookup as GetAmmoTypeID, but by Name in List_SG_ShotCharge_Loads.
  ''' </summary>
  Public Function GetAmmoTypeIDSG(sName) As Long
    Dim lngReturn As Long = 0
    lngReturn = GetID("SELECT ID from List_SG_ShotCharge_Loads where Name='" & Replace(sName & "", "'", "''") & "'")
    Return lngReturn
  End Function

  Public Function GetAmmoTypeName_SG(ByVal TID As Long) As String
    Dim sReturn As String = ""
    sReturn = GetName("SELECT Name from List_SG_ShotCharge_Loads where ID=" & TID, "Name")
    Return sReturn
  End Function

  ''' <summary>
  ''' Finds a caliber's ID by its cal text. With AutoAdd True and no match, it inserts the name and
  ''' then queries again, and that second GetID is what returns the new row's ID. With AutoAdd
  ''' False, a miss returns 0.
  ''' </summary>
  Public Function GetCaliberID(ByVal sName As String, Optional ByVal AutoAdd As Boolean = False) As Long
    Dim lngReturn As Long = 0
    Dim sSafeName As String = Replace(sName & "", "'", "''")
    lngReturn = GetID("SELECT ID from List_Calibers where cal='" & sSafeName & "'")
    If AutoAdd = True AndAlso lngReturn = 0 Then
      Dim MyDB As New BSDatabase
      Dim sSQL As String = "INSERT INTO List_Calibers(Cal) VALUES('" & sSafeName & "')"
      MyDB.ConnExec(sSQL)
      lngReturn = GetID("SELECT ID from List_Calibers where cal='" & sSafeName & "'")
    End If
    Return lngReturn
  End Function

  ''' <summary>
  ''' Sums the Cost column of General_Equipment and passes the text through ConvToNum. With no rows
  ''' the sum is NULL, CStr of a NULL throws, and after logging the result stays "0.00".
  ''' </summary>
  Public Function TotalCost_Equipment() As String
    Dim sReturn As String = "0.00"
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim oCmd As OdbcCommand
      Dim oRS As OdbcDataReader

      Dim sSQL As String = "Select Sum(Cost) as TC from General_Equipment"
      oCmd = New OdbcCommand(sSQL, MyDB.Conn)
      oRS = oCmd.ExecuteReader
      Do While oRS.Read
        sReturn = ConvToNum(CStr(oRS.Item("TC")))
      Loop
      oRS.Close()
      oRS = Nothing
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception

      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "TotalCost_Equipment"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try

    Return sReturn
  End Function

  ''' <summary>
  ''' Returns the fields through ByRef parameters, each overwritten only when its column is not
  ''' NULL, so the caller's starting values act as defaults. When no row has ID FID, every output
  ''' keeps its starting value. For example, GetFirearmDetails(5, , sName) fills only FullName.
  ''' </summary>
  Public Sub GetFirearmDetails(ByVal FID As Long, Optional ByRef MGCID As Long = 0, Optional ByRef FullName As String = "", Optional ByRef Manu As String = "", Optional ByRef Model As String = "", Optional ByRef Cal As String = "", Optional ByRef Barrel As String = "", Optional ByRef SerialNo As String = "", Optional ByRef GType As String = "")
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim SQL As String = "Select * from Loaders_Log_Firearms where ID=" & FID
      Dim oCmd As New OdbcCommand(SQL, MyDB.Conn)
      Dim oRS As OdbcDataReader

      oRS = oCmd.ExecuteReader
      Do While oRS.Read
        If Not IsDBNull(oRS.Item("MGCID")) Then MGCID = oRS.Item("MGCID")
        If Not IsDBNull(oRS.Item("FullName")) Then FullName = oRS.Item("FullName")
        If Not IsDBNull(oRS.Item("Manu")) Then Manu = oRS.Item("Manu")
        If Not IsDBNull(oRS.Item("Model")) Then Model = oRS.Item("Model")
        If Not IsDBNull(oRS.Item("Cal")) Then Cal = oRS.Item("Cal")
        If Not IsDBNull(oRS.Item("Barrel")) Then Barrel = oRS.Item("Barrel")
        If Not IsDBNull(oRS.Item("SerialNo")) Then SerialNo = oRS.Item("SerialNo")
        If Not IsDBNull(oRS.Item("GType")) Then GType = oRS.Item("GType")
      Loop
      oRS.Close()
      oRS = Nothing
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "GetFirearmDetails"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
  End Sub


  ''' <summary>
  ''' Binds Fullname as a parameter and returns the ID of the last matching row, or 0 when there is
  ''' none or an error occurs.
  ''' </summary>
  Public Function GetFirearmID(ByVal Fullname As String) As Long
    Dim lngReturn As Long = 0
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim SQL As String = "Select ID from Loaders_Log_Firearms where FullName=?"
      Dim oCmd As New OdbcCommand(SQL, MyDB.Conn)
      oCmd.Parameters.AddWithValue("@FullName", If(Fullname, ""))
      Dim oRS As OdbcDataReader

      oRS = oCmd.ExecuteReader
      Do While oRS.Read
        ' The reader falls back to a case-insensitive column match, so "id" finds the selected ID
        ' column.
        lngReturn = oRS.Item("id")
      Loop
      oRS.Close()
      oRS = Nothing
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "GetFirearmID"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
    Return lngReturn
  End Function


  ''' <summary>
  ''' Same pattern as GetFirearmID, matching the ga column of List_SG_Gauge.
  ''' </summary>
  Public Function GetGaugeID(ByVal Fullname As String) As Long
    Dim lngReturn As Long = 0
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim SQL As String = "Select ID from List_SG_Gauge where ga=?"
      Dim oCmd As New OdbcCommand(SQL, MyDB.Conn)
      oCmd.Parameters.AddWithValue("@ga", If(Fullname, ""))
      Dim oRS As OdbcDataReader

      oRS = oCmd.ExecuteReader
      Do While oRS.Read
        lngReturn = oRS.Item("id")
      Loop
      oRS.Close()
      oRS = Nothing
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "GetGaugeID"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
    Return lngReturn
  End Function

  ''' <summary>
  ''' Counts rows of qry_CFG_SR_PowderList for one MyCalID. The count is kept in an Integer and
  ''' widened to Long on return, and it stays 0 on error.
  ''' </summary>
  Public Function TotalConfigByCal(ByVal lCalID As Long) As Long
    Dim iNum As Integer = 0
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim oCmd As OdbcCommand
      Dim oRS As OdbcDataReader

      Dim sSQL As String = "SELECT Count(*) as Total from qry_CFG_SR_PowderList where MyCalID=" & lCalID
      oCmd = New OdbcCommand(sSQL, MyDB.Conn)
      oRS = oCmd.ExecuteReader
      Do While oRS.Read
        iNum = CInt(oRS.Item("Total"))
      Loop
      oRS.Close()
      oRS = Nothing
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "TotalConfigByCal"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
    Return iNum
  End Function

  ''' <summary>
  ''' CInt runs here, outside any Try, so an iCal beyond Integer range raises OverflowException to
  ''' the caller. Otherwise the Integer overload of ObjectExistsinDB checks the Id column of
  ''' qry_ConfigCal_SG.
  ''' </summary>
  Public Function IsShotGunCOnfig(ByVal iCal As Long) As Boolean
    Dim bReturn As Boolean = False
    bReturn = ObjectExistsinDB(CInt(iCal), "Id", "qry_ConfigCal_SG")
    Return bReturn
  End Function

#End Region

#End Region

#Region "Misc"
  ''' <summary>
  ''' The ampersand and the less-than sign are escaped, so the text can stand in an element. FormatFromXML
  ''' undoes the ampersand step; the imports read the less-than sign back through InnerText.
  ''' </summary>
  Public Function FormatForXML(ByVal sValue As String) As String
    Dim sReturn As String = ""
    sReturn = Replace(Replace(sValue, "&", "&amp;"), "<", "&lt;")
    Return sReturn
  End Function

  ''' <summary>
  ''' Undoes FormatForXML's ampersand step: "A &amp;amp; B's" becomes "A &amp; B's". Apostrophes stay as they
  ''' are, since the imports send the result as a parameter.
  ''' </summary>
  Public Function FormatFromXML(ByVal sValue As String) As String
    Dim sReturn As String = ""
    sReturn = Replace(sValue, "&amp;", "&")
    Return sReturn
  End Function

  ''' <summary>
  ''' BID is converted with CLng inside the Try, so non-numeric text is logged and gives False. The
  ''' result is True when a row with that ID has IsSlug equal to 1.
  ''' </summary>
  Public Function IsSlugConfig(ByVal BID As String) As Boolean
    Dim bReturn As Boolean = False
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim SQL As String = "Select IsSlug from List_SG_ShotType_Details where ID=" & CLng(BID)
      Dim oCmd As New OdbcCommand(SQL, MyDB.Conn)
      Dim oRS As OdbcDataReader

      oRS = oCmd.ExecuteReader
      Do While oRS.Read
        If oRS.Item("IsSlug") = 1 Then
          bReturn = True
        End If
      Loop
      oRS.Close()
      oRS = Nothing
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "IsSlugConfig"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
    Return bReturn
  End Function

  ''' <summary>
  ''' True when any joined SG configuration row has ATID equal to lCALID. Only HasRows is used, so
  ''' the selected columns and the ordering do not change the result.
  ''' </summary>
  Private Function InSG(ByVal lCALID As Long) As Boolean
    Dim bReturn As Boolean = False
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim SQL As String = "SELECT Config_List_Name.ID,Config_List_Name.ConfigName,Config_List_Name.IsPersonal,Config_List_Name.IsActive,Config_List_Name.IsFav,Config_List_Name.IsShotgun, " &
        "Config_List_Data_SG.ATID,Config_List_Data_SG.CALID,Config_List_Data_SG.PRID,Config_List_Data_SG.CAID,Config_List_Data_SG.SW,Config_List_Data_SG.SS,Config_List_Data_SG.WAD," &
        "Config_List_Data_SG.SCL,Config_List_Data_SG.GID,Config_List_Data_SG.LTID " &
        "from Config_List_Name INNER JOIN Config_List_Data_SG on Config_List_Data_SG.CLNID=Config_List_Name.ID where " &
        "Config_List_Data_SG.ATID=" & lCALID & " order by Config_List_Name.ConfigName ASC"
      Dim oCmd As New OdbcCommand(SQL, MyDB.Conn)
      Dim oRS As OdbcDataReader
      oRS = oCmd.ExecuteReader
      ' HasRows is read before the reader is closed, because it cannot be queried afterwards.
      bReturn = oRS.HasRows
      oRS.Close()
      oRS = Nothing
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "InSG"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
    Return bReturn
  End Function

  ''' <summary>
  ''' Like InSG, but it joins Config_List_Data_NSG and matches on CALID.
  ''' </summary>
  Private Function InRP(ByVal lCALID As Long) As Boolean
    Dim bReturn As Boolean = False
    Try
      Dim MyDB As New BSDatabase
      MyDB.ConnectDB()
      Dim SQL As String = "SELECT Config_List_Name.ID,Config_List_Name.ConfigName,Config_List_Name.IsPersonal,Config_List_Name.IsActive,Config_List_Name.IsFav,Config_List_Name.IsShotgun, " &
        "Config_List_Data_NSG.ATID, Config_List_Data_NSG.CALID,Config_List_Data_NSG.CAID, Config_List_Data_NSG.BID, Config_List_Data_NSG.PRID " &
        "from Config_List_Name INNER JOIN Config_List_Data_NSG on Config_List_Data_NSG.CLNID=Config_List_Name.ID  " &
        "where Config_List_Data_NSG.CALID=" & lCALID & " order by Config_List_Name.ConfigName ASC"
      Dim oCmd As New OdbcCommand(SQL, MyDB.Conn)
      Dim oRS As OdbcDataReader
      oRS = oCmd.ExecuteReader
      bReturn = oRS.HasRows
      oRS.Close()
      oRS = Nothing
      oCmd = Nothing
      MyDB.CloseDB()
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "InRP"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
    Return bReturn
  End Function

  ''' <summary>
  ''' Returns False only when InRP finds no row and InSG finds one; every other case returns True.
  ''' InSG is skipped when InRP is True. Both helpers log their own errors and return False, so a
  ''' failure in both yields True.
  ''' </summary>
  Public Function IsNotInShotgunConfigbyCal(ByVal lCALID As Long) As Boolean
    Dim bReturn As Boolean = False
    Try
      Dim RP As Boolean = InRP(lCALID)
      If RP = False Then
        Dim SG As Boolean = InSG(lCALID)
        If SG = True Then
          bReturn = False
        Else
          bReturn = True
        End If
      Else
        bReturn = True
      End If
    Catch ex As Exception
      Dim sSub = "LoadersClass.GlobalFunctions"
      Dim sFunc = "IsNotInShotgunConfigbyCal"
      Dim mFS As New BSFileSystem
      mFS.LogFile(MyLogFile, sSub & "." & sFunc & "::" & Err.Number & "::" & ex.Message.ToString)
    End Try
    Return bReturn
  End Function
#End Region

End Class
End Namespace
