' Moves three inventory tables, General_Powder, List_SG_Bushing_Powder and List_SG_Bushing_Shot,
' between the database and XML files, with one import and one export routine for each table. Each
' export reads every row through an ODBC reader, builds an Inventory document as one string with
' an element per row named after the table, and writes it to the given path. Each import loads
' such a file and reads the child elements of every element with that name. It inserts a row
' through ExecuteInsert unless GlobalFunctions.ObjectExistsinDB finds each checked value already
' present. Text passes through FormatForXML on the way out and FormatFromXML on the way in.
Imports DalvaRel.LoadersClass

Namespace LoadersClass
    Public Class Inventory_Export_Import
        ''' <summary>
        ''' Returns the text of a child element fetched with XmlNode.Item. Item gives Nothing when
        ''' the element lacks that child, so the InnerText read throws, and the error is skipped.
        ''' The return value then keeps its initial empty string.
        ''' </summary>
        Private Function GetXMLNode(ByVal instance As System.Xml.XmlNode) As String
            GetXMLNode = ""
            ' The handler is set after the default is assigned, so any failure leaves "" rather
            ' than an undefined result.
            On Error Resume Next
            GetXMLNode = instance.InnerText
        End Function
        ''' <summary>
        ''' Runs one parameterised statement on its own connection. The connection is opened for
        ''' each row and closed in Finally even if ExecuteNonQuery throws, and the exception still
        ''' reaches the import routine.
        ''' </summary>
        Private Sub ExecuteInsert(ByVal mydb As BSDatabase, ByVal strSQL As String, ByVal ParamArray values() As Object)
            Dim cmd As Odbc.OdbcCommand
            mydb.ConnectDB()
            Try
                cmd = New Odbc.OdbcCommand(strSQL, mydb.Conn)
                For Each value As Object In values
                    ' ODBC parameters are positional, so the order of values must match the order
                    ' of the ? markers in the SQL. Replace gives Nothing for an empty element's text,
                    ' which is sent as an empty string, as ObjectExistsinDB sends it.
                    cmd.Parameters.AddWithValue("?", If(value, ""))
                Next
                cmd.ExecuteNonQuery()
            Finally
                mydb.CloseDB()
            End Try
        End Sub
#Region "Powder XML"
        ''' <summary>
        ''' Imports General_Powder rows from the XML file at sPath. Errors are not caught here, so a
        ''' load, conversion or insert failure goes to the caller. Rows inserted before the failure
        ''' stay sent.
        ''' </summary>
        Public Sub XML_Generate_Powder_Import(ByVal sPath As String)
            Dim doc As New Xml.XmlDocument
            Dim nodes As Xml.XmlNodeList
            Dim i As Integer
            Dim strSQL As String
            Dim myGlobal As New GlobalFunctions
            Dim mydb As New BSDatabase
            i = 0
            doc.Load(sPath)


            ' The same string serves as the XML element name, the table in the INSERT and the
            ' table argument of ObjectExistsinDB, so these three must stay in step.
            Dim node As String = "General_Powder"

            Dim Manufacturer As String = ""

            strSQL = ""
            Dim Name As String
            Name = ""
            Dim weightgn As Double
            Dim weightlbs As Double = 0
            weightgn = 0
            Dim Price As Double
            Price = 0
            Dim Notes As String
            Notes = ""
            Dim ePPP As Double
            ePPP = 0

            ' GetElementsByTagName searches the whole document at any depth, not only the children
            ' of Inventory.
            nodes = doc.GetElementsByTagName(node)

            For i = 0 To nodes.Count - 1
                Manufacturer = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("Manufacturer")))
                Name = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("Name")))
                ' A missing or empty numeric element reaches CDbl as "", which throws and ends the
                ' import. The text is parsed with the current culture, the same culture the export
                ' uses to write numbers.
                weightlbs = CDbl(myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("weightlbs"))))
                weightgn = CDbl(myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("weightgn"))))
                Price = CDbl(myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("Price"))))
                Notes = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("Notes")))
                ePPP = CDbl(myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("ePPP"))))


                ' Now() is evaluated by the database, so sync_lastupdate is the insert time and
                ' not a value from the file.
                strSQL = "INSERT INTO General_Powder (Manufacturer,Name,weightlbs,weightgn,Price,Notes,ePPP,sync_lastupdate) VALUES(?,?,?,?,?,?,?,Now())"


                ' Each check looks for one value in one column across the whole table, not for a
                ' matching row. The row is skipped only when Manufacturer and Name each appear
                ' somewhere. Example: with "A","X" and "B","Y" stored, an incoming "A","Y" is
                ' skipped, while "C","X" is inserted.
                If Not myGlobal.ObjectExistsinDB(Manufacturer, "Manufacturer", node) Or Not myGlobal.ObjectExistsinDB(Name, "Name", node) Then
                    ' The argument order matches the column order in the INSERT. Numbers go in as
                    ' Double, and text goes in as the decoded strings.
                    ExecuteInsert(mydb, strSQL, Manufacturer, Name, weightlbs, weightgn, Price, Notes, ePPP)
                End If

            Next
            nodes = Nothing
            doc = Nothing
        End Sub

        ''' <summary>
        ''' Writes all General_Powder rows to strPath as XML and shows the path in a message box.
        ''' Any exception is logged through LogError instead of being raised, and no message box is
        ''' shown then.
        ''' </summary>
        Public Sub XML_Generate_Powder_Export(ByVal strPath As String)
            Try
                Dim strSQL As String
                strSQL = ""

                Dim cmd As Odbc.OdbcCommand
                Dim rs As Odbc.OdbcDataReader
                Dim myline As String
                ' This separator ends every written line, and the parser treats it as whitespace
                ' between elements.
                myline = Chr(10) & Chr(13)

                Dim mydb As New BSDatabase
                Dim myfile As BSFileSystem
                Dim myGlobal As New GlobalFunctions

                mydb.ConnectDB()
                strSQL = "SELECT Manufacturer,Name,weightlbs,weightgn,Price,Notes,ePPP from General_Powder"
                cmd = New Odbc.OdbcCommand(strSQL, mydb.Conn)
                ' strSQL is reused from here on to build the XML text, since the query string is
                ' no longer needed once the reader is open.
                rs = cmd.ExecuteReader

                strSQL = "<?xml version=""1.0"" encoding=""utf-8"" ?>"
                strSQL = strSQL & "<Inventory>" & myline


                ' Each text value is escaped as it is written. For example, "A&B <1" is written as
                ' "A&amp;B &lt;1", and InnerText reads it back as "A&B <1".
                While rs.Read
                    strSQL = strSQL & "   <General_Powder>" & myline
                    strSQL = strSQL & "       <Manufacturer>" & myGlobal.FormatForXML(rs("Manufacturer") & "") & "</Manufacturer>" & myline
                    strSQL = strSQL & "       <Name>" & myGlobal.FormatForXML(rs("Name") & "") & "</Name>" & myline
                    ' Numbers are written through plain string conversion without escaping, in the
                    ' current culture. A null number is written as an empty element, which the
                    ' import cannot convert.
                    strSQL = strSQL & "       <weightlbs>" & rs("weightlbs") & "</weightlbs>" & myline
                    strSQL = strSQL & "       <weightgn>" & rs("weightgn") & "</weightgn>" & myline
                    strSQL = strSQL & "       <Price>" & rs("Price") & "</Price>" & myline
                    strSQL = strSQL & "       <Notes>" & myGlobal.FormatForXML(rs("Notes") & "") & "</Notes>" & myline
                    strSQL = strSQL & "       <ePPP>" & rs("ePPP") & "</ePPP>" & myline
                    strSQL = strSQL & "   </General_Powder>" & myline
                End While
                ' The reader is closed before CloseDB, while its connection is still open.
                rs.Close()
                rs = Nothing
                cmd = Nothing
                mydb.CloseDB()
                mydb = Nothing

                ' The root element is closed only after every row has been written, so the whole
                ' document sits in memory until this write.
                strSQL = strSQL & "</Inventory>" & myline
                myfile = New BSFileSystem
                ' The file at strPath is removed before the new document is written to that path.
                myfile.DeleteFile(strPath)
                myfile.OutPutToFile(strPath, strSQL)

                MsgBox("Config was exported to " & Chr(10) & strPath)

            Catch ex As Exception
                ' Err.Number is read from the VB error object that the Catch fills in alongside
                ' ex.
                LogError("LoadersClass.Inventory_Export_Import", "XML_Generate_Powder_Export", Err.Number, ex.Message.ToString)
            End Try
        End Sub
#End Region
#Region "Bushings - Powder XML"
        ''' <summary>
        ''' Imports List_SG_Bushing_Powder rows. It has the same flow and error behaviour as the
        ''' powder import, but every field is kept as text, so no conversion step can fail.
        ''' </summary>
        Public Sub XML_Generate_Bushings_Powder_Import(ByVal sPath As String)
            Dim doc As New Xml.XmlDocument
            Dim nodes As Xml.XmlNodeList
            Dim i As Integer
            Dim strSQL As String
            Dim myGlobal As New GlobalFunctions
            Dim mydb As New BSDatabase
            i = 0
            doc.Load(sPath)


            Dim node As String = "List_SG_Bushing_Powder"

            Dim Manufacturer As String = ""

            strSQL = ""
            Dim sName As String
            sName = ""
            Dim sCharge As String
            sCharge = ""
            Dim sType As String
            sType = ""
            Dim PowderName As String
            PowderName = ""
            nodes = doc.GetElementsByTagName(node)

            For i = 0 To nodes.Count - 1
                Manufacturer = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("Manufacturer")))
                sName = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("sName")))
                sCharge = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("sCharge")))
                sType = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("sType")))
                ' sType is read and inserted, but it takes no part in the existence check below.
                PowderName = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("PowderName")))

                strSQL = "INSERT INTO List_SG_Bushing_Powder (Manufacturer,sName,sCharge,sType,PowderName,sync_lastupdate) VALUES(?,?,?,?,?,Now())"
                ' The row is skipped only when each of Manufacturer, sName, sCharge and PowderName
                ' already appears somewhere in its own column. Any single unseen value is enough
                ' to insert it.
                If Not myGlobal.ObjectExistsinDB(Manufacturer, "Manufacturer", node) Or Not myGlobal.ObjectExistsinDB(sName, "sName", node) Or Not myGlobal.ObjectExistsinDB(sCharge, "sCharge", node) Or Not myGlobal.ObjectExistsinDB(PowderName, "PowderName", node) Then
                    ExecuteInsert(mydb, strSQL, Manufacturer, sName, sCharge, sType, PowderName)
                End If

            Next
            nodes = Nothing
            doc = Nothing
        End Sub

        ''' <summary>
        ''' Exports List_SG_Bushing_Powder with the same layout as the powder export. The element
        ''' names are the column names, which the matching import reads back.
        ''' </summary>
        Public Sub XML_Generate_Bushings_Powder_Export(ByVal strPath As String)
            Try
                Dim strSQL As String
                strSQL = ""

                Dim cmd As Odbc.OdbcCommand
                Dim rs As Odbc.OdbcDataReader
                Dim myline As String
                myline = Chr(10) & Chr(13)

                Dim mydb As New BSDatabase
                Dim myfile As BSFileSystem
                Dim myGlobal As New GlobalFunctions

                mydb.ConnectDB()
                strSQL = "SELECT Manufacturer,sName,sCharge,sType,PowderName from List_SG_Bushing_Powder"
                cmd = New Odbc.OdbcCommand(strSQL, mydb.Conn)
                rs = cmd.ExecuteReader

                strSQL = "<?xml version=""1.0"" encoding=""utf-8"" ?>"
                strSQL = strSQL & "<Inventory>" & myline


                While rs.Read

                    ' All five fields are text, so each one is escaped and has a DBNull turned
                    ' into "" by appending "".
                    strSQL = strSQL & "   <List_SG_Bushing_Powder>" & myline
                    strSQL = strSQL & "       <Manufacturer>" & myGlobal.FormatForXML(rs("Manufacturer") & "") & "</Manufacturer>" & myline
                    strSQL = strSQL & "       <sName>" & myGlobal.FormatForXML(rs("sName") & "") & "</sName>" & myline
                    strSQL = strSQL & "       <sCharge>" & myGlobal.FormatForXML(rs("sCharge") & "") & "</sCharge>" & myline
                    strSQL = strSQL & "       <sType>" & myGlobal.FormatForXML(rs("sType") & "") & "</sType>" & myline
                    strSQL = strSQL & "       <PowderName>" & myGlobal.FormatForXML(rs("PowderName") & "") & "</PowderName>" & myline
                    strSQL = strSQL & "   </List_SG_Bushing_Powder>" & myline

                End While
                rs.Close()
                rs = Nothing
                cmd = Nothing
                mydb.CloseDB()
                mydb = Nothing

                strSQL = strSQL & "</Inventory>" & myline
                myfile = New BSFileSystem
                myfile.DeleteFile(strPath)
                myfile.OutPutToFile(strPath, strSQL)

                MsgBox("Config was exported to " & Chr(10) & strPath)

            Catch ex As Exception
                LogError("LoadersClass.Inventory_Export_Import", "XML_Generate_Bushings_Powder_Export", Err.Number, ex.Message.ToString)
            End Try
        End Sub
#End Region
#Region "Bushing Shot XML"
        ''' <summary>
        ''' Imports List_SG_Bushing_Shot rows with all fields kept as text. Failures go to the
        ''' caller, as in the other imports.
        ''' </summary>
        Public Sub XML_Generate_Bushings_Shot_Import(ByVal sPath As String)
            Dim doc As New Xml.XmlDocument
            Dim nodes As Xml.XmlNodeList
            Dim i As Integer
            Dim strSQL As String
            Dim myGlobal As New GlobalFunctions
            Dim mydb As New BSDatabase
            i = 0
            doc.Load(sPath)


            ' The element name doubles as the table name, as in the other regions.
            Dim node As String = "List_SG_Bushing_Shot"

            Dim Manufacturer As String = ""

            strSQL = ""
            Dim sName As String
            sName = ""
            Dim sCharge As String
            sCharge = ""

            Dim sType As String = ""
            nodes = doc.GetElementsByTagName(node)

            For i = 0 To nodes.Count - 1
                Manufacturer = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("Manufacturer")))
                sName = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("sName")))
                sCharge = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("sCharge")))
                sType = myGlobal.FormatFromXML(GetXMLNode(nodes.Item(i).Item("sType")))

                strSQL = "INSERT INTO List_SG_Bushing_Shot (Manufacturer,sName,sCharge,sType,sync_lastupdate) VALUES(?,?,?,?,Now())"
                ' sType is inserted but not checked, so a row that differs only in sType is
                ' skipped once the other three values each exist somewhere in their columns.
                If Not myGlobal.ObjectExistsinDB(Manufacturer, "Manufacturer", node) Or Not myGlobal.ObjectExistsinDB(sName, "sName", node) Or Not myGlobal.ObjectExistsinDB(sCharge, "sCharge", node) Then
                    ExecuteInsert(mydb, strSQL, Manufacturer, sName, sCharge, sType)
                End If

            Next
            nodes = Nothing
            doc = Nothing
        End Sub

        ''' <summary>
        ''' Exports List_SG_Bushing_Shot in the layout its import expects. Errors are logged through
        ''' LogError, and no message box is shown when one occurs.
        ''' </summary>
        Public Sub XML_Generate_Bushings_Shot_Export(ByVal strPath As String)
            Try
                Dim strSQL As String
                strSQL = ""

                Dim cmd As Odbc.OdbcCommand
                Dim rs As Odbc.OdbcDataReader
                Dim myline As String
                myline = Chr(10) & Chr(13)

                Dim mydb As New BSDatabase
                Dim myfile As BSFileSystem
                Dim myGlobal As New GlobalFunctions

                mydb.ConnectDB()
                strSQL = "SELECT Manufacturer,sName,sCharge,sType from List_SG_Bushing_Shot"
                cmd = New Odbc.OdbcCommand(strSQL, mydb.Conn)
                rs = cmd.ExecuteReader

                strSQL = "<?xml version=""1.0"" encoding=""utf-8"" ?>"
                strSQL = strSQL & "<Inventory>" & myline


                While rs.Read

                    ' The element names here must match the names the import reads with Item, or
                    ' those fields import as empty strings.
                    strSQL = strSQL & "   <List_SG_Bushing_Shot>" & myline
                    strSQL = strSQL & "       <Manufacturer>" & myGlobal.FormatForXML(rs("Manufacturer") & "") & "</Manufacturer>" & myline
                    strSQL = strSQL & "       <sName>" & myGlobal.FormatForXML(rs("sName") & "") & "</sName>" & myline
                    strSQL = strSQL & "       <sCharge>" & myGlobal.FormatForXML(rs("sCharge") & "") & "</sCharge>" & myline
                    strSQL = strSQL & "       <sType>" & myGlobal.FormatForXML(rs("sType") & "") & "</sType>" & myline
                    strSQL = strSQL & "   </List_SG_Bushing_Shot>" & myline

                End While
                rs.Close()
                rs = Nothing
                cmd = Nothing
                mydb.CloseDB()
                mydb = Nothing

                ' The document is complete only after this line, and nothing is written to the
                ' file before it.
                strSQL = strSQL & "</Inventory>" & myline
                myfile = New BSFileSystem
                myfile.DeleteFile(strPath)
                myfile.OutPutToFile(strPath, strSQL)

                MsgBox("Config was exported to " & Chr(10) & strPath)

            Catch ex As Exception
                LogError("LoadersClass.Inventory_Export_Import", "XML_Generate_Bushings_Shot_Export", Err.Number, ex.Message.ToString)
            End Try
        End Sub
#End Region

    End Class
End Namespace
