Option Strict Off
Option Explicit On

Namespace MLLDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class List_Bullets_DetailsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "List_Bullets_Details"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Manufacturer", "Manufacturer")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Diameter", "Diameter")
            tableMapping.ColumnMappings.Add("Weight", "Weight")
            tableMapping.ColumnMappings.Add("Sec_Den", "Sec_Den")
            tableMapping.ColumnMappings.Add("Part_number", "Part_number")
            tableMapping.ColumnMappings.Add("Ballistic_Coefficient", "Ballistic_Coefficient")
            tableMapping.ColumnMappings.Add("FType", "FType")
            tableMapping.ColumnMappings.Add("Qty", "Qty")
            tableMapping.ColumnMappings.Add("Bullet_Type", "Bullet_Type")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("Cal", "Cal")
            tableMapping.ColumnMappings.Add("CID", "CID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.DalvaRel.My.MySettings.Default.MLLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(31) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by List_Bullets.Manufacturer, List_Bullets.Name ASC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price = 0 order by List_Bullets.Manufacturer, List_Bullets.Name ASC"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by List_Bullets.Ballistic_Coefficient ASC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by List_Calibers.Cal ASC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by List_Bullets.Diameter ASC"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by General_Ammunition_Type.FType ASC"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by List_Bullets.Manufacturer, List_Bullets.Name ASC"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by List_Bullets.Part_number ASC"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by List_Bullets.Price ASC"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by List_Bullets.Qty ASC"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by List_Bullets.Sec_Den ASC"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                "  order by List_Bullets.Weight ASC"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty <> 0  order by List_Bullets.Ballistic_Coefficient ASC"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty <> 0  order by List_Calibers.Cal ASC"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty <> 0  order by List_Bullets.Diameter ASC"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty <> 0  order by General_Ammunition_Type.FType ASC"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty <> 0  order by List_Bullets.Manufacturer, List_Bullets.Name ASC"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty <> 0  order by List_Bullets.Part_number ASC"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty <> 0  order by List_Bullets.Price ASC"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty <> 0  order by List_Bullets.Qty ASC"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty <> 0  order by List_Bullets.Sec_Den ASC"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty <> 0  order by List_Bullets.Weight ASC"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price <> 0  order by List_Bullets.Ballistic_Coefficient ASC"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price <> 0 order by List_Calibers.Cal ASC"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price <> 0  order by List_Bullets.Diameter ASC"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price <> 0  order by General_Ammunition_Type.FType ASC"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price <> 0 order by List_Bullets.Manufacturer, List_Bullets.Name ASC"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price <> 0  order by List_Bullets.Part_number ASC"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price <> 0  order by List_Bullets.Price ASC"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price <> 0  order by List_Bullets.Qty ASC"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price <> 0 order by List_Bullets.Sec_Den ASC"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "SELECT     List_Bullets.ID, List_Bullets.Manufacturer, List_Bullets.Name, List_Bulle"& _ 
                "ts.Diameter, List_Bullets.Weight, List_Bullets.Sec_Den, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.Part"& _ 
                "_number, List_Bullets.Ballistic_Coefficient, General_Ammunition_Type.FType, Lis"& _ 
                "t_Bullets.Qty, List_Bullets.Bullet_Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      List_Bullets.P"& _ 
                "rice, List_Calibers.Cal, List_Bullets.CID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         ((List_Bul"& _ 
                "lets INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      General_Ammunition_Type ON List_Bullets.Bullet_Type"& _ 
                " = General_Ammunition_Type.ID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                "              List_Calibers ON List_Bullets.CID = List_Calibers.ID)"& _ 
                " where List_Bullets.Qty = 0 and List_Bullets.Price <> 0  order by List_Bullets.Weight ASC"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_Reference(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy_Reference() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllBallistic_Coefficient(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAllBallistic_Coefficient() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllCalibers(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAllCalibers() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllDiameter(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAllDiameter() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllFirearmType(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAllFirearmType() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllManu(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAllManu() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllPart_number(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAllPart_number() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllPrice(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAllPrice() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllQty(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAllQty() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllSectionDensity(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAllSectionDensity() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAllWeight(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAllWeight() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByINSBallistic_Coefficient(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByINSBallistic_Coefficient() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByINSCalibers(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByINSCalibers() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByINSDiameter(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByINSDiameter() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByINSFirearmType(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByINSFirearmType() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByINSManu(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByINSManu() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(16)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByINSPart_number(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByINSPart_number() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(17)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByINSPrice(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByINSPrice() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(18)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByINSQty(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(19)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByINSQty() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(19)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByINSSectionDensity(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(20)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByINSSectionDensity() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(20)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByINSWeight(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(21)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByINSWeight() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(21)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOOSBallistic_Coefficient(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(22)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOOSBallistic_Coefficient() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(22)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOOSCalibers(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(23)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOOSCalibers() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(23)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOOSDiameter(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(24)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOOSDiameter() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(24)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOOSFirearmType(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(25)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOOSFirearmType() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(25)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOOSManu(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(26)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOOSManu() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(26)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOOSPart_number(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(27)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOOSPart_number() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(27)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOOSPrice(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(28)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOOSPrice() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(28)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOOSQty(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(29)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOOSQty() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(29)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOOSSectionDensity(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(30)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOOSSectionDensity() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(30)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOOSWeight(ByVal dataTable As MLLDataSet.List_Bullets_DetailsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(31)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOOSWeight() As MLLDataSet.List_Bullets_DetailsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(31)
            Dim dataTable As MLLDataSet.List_Bullets_DetailsDataTable = New MLLDataSet.List_Bullets_DetailsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
