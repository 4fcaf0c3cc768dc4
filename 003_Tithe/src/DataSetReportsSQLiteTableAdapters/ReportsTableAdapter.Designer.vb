Option Strict Off
Option Explicit On

Namespace DataSetReportsSQLiteTableAdapters
    
    '''<summary>
    '''Reads and writes the report templates. FillByBasicOrActTypes lists the Tithes reports whose OptActTypes matches the ActTypes default, and those marked OptInclude. The originals are the rows with AllowEdit = 0.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ReportsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Connection() As Global.System.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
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
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Reports"
            tableMapping.ColumnMappings.Add("ReportID", "ReportID")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("Category", "Category")
            tableMapping.ColumnMappings.Add("AllowEdit", "AllowEdit")
            tableMapping.ColumnMappings.Add("Layout", "Layout")
            tableMapping.ColumnMappings.Add("ReportStream", "ReportStream")
            tableMapping.ColumnMappings.Add("GridView", "GridView")
            tableMapping.ColumnMappings.Add("OptPledge", "OptPledge")
            tableMapping.ColumnMappings.Add("OptCanadian", "OptCanadian")
            tableMapping.ColumnMappings.Add("OptActTypes", "OptActTypes")
            tableMapping.ColumnMappings.Add("OptInclude", "OptInclude")
            Me._adapter.TableMappings.Add(tableMapping)
            Dim param As Global.System.Data.SQLite.SQLiteParameter
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Reports] WHERE ([ReportID] = @Original_ReportID)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_ReportID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "ReportID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Reports] ([ReportID], [Name], [Type], [Category], [AllowEdit], [Lay"& _ 
                "out], [ReportStream], [GridView], [OptPledge], [OptCanadian], [OptActTypes], [Op"& _ 
                "tInclude]) VALUES (@ReportID, @Name, @Type, @Category, @AllowEdit, @Layout, @Rep"& _ 
                "ortStream, @GridView, @OptPledge, @OptCanadian, @OptActTypes, @OptInclude)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReportID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "ReportID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Type"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Type"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Category"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Category"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AllowEdit"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "AllowEdit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Layout"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Layout"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReportStream"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ReportStream"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GridView"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "GridView"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptPledge"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptPledge"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptCanadian"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptCanadian"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptActTypes"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptActTypes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptInclude"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptInclude"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Reports] SET [Name] = @Name, [Type] = @Type, [Category] = @Category, [Al"& _ 
                "lowEdit] = @AllowEdit, [Layout] = @Layout, [ReportStream] = @ReportStream, [Grid"& _ 
                "View] = @GridView, [OptPledge] = @OptPledge, [OptCanadian] = @OptCanadian, [OptA"& _ 
                "ctTypes] = @OptActTypes, [OptInclude] = @OptInclude WHERE ([ReportID] = @Origina"& _ 
                "l_ReportID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Type"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Type"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Category"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Category"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AllowEdit"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "AllowEdit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Layout"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Layout"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReportStream"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ReportStream"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GridView"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "GridView"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptPledge"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptPledge"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptCanadian"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptCanadian"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptActTypes"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptActTypes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptInclude"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptInclude"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_ReportID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "ReportID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.Tithe.My.MySettings.Default.TitheConnectionStringSQLite
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [ReportID], [Name], [Type], [Category], [AllowEdit], [Layout], [ReportStr"& _ 
                "eam], [GridView], [OptPledge], [OptCanadian], [OptActTypes], [OptInclude] FROM ["& _ 
                "Reports]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [ReportID], [Name], [Type], [Category], [AllowEdit], [Layout], [ReportStr"& _ 
                "eam], [GridView], [OptPledge], [OptCanadian], [OptActTypes], [OptInclude] FROM ["& _ 
                "Reports]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE ([Type] = 'Tithes')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY [Name]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT [ReportID], [Name], [Type], [Category], [AllowEdit], [Layout], [ReportStr"& _ 
                "eam], [GridView], [OptPledge], [OptCanadian], [OptActTypes], [OptInclude] FROM ["& _ 
                "Reports]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE ([Type] = 'Tithes') AND (([OptActTypes] = @OptActTypes) OR ([OptInclude] ="& _ 
                " 1))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY [Name]"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptActTypes"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptActTypes"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT [ReportID], [Name], [Type], [Category], [AllowEdit], [Layout], [ReportStr"& _ 
                "eam], [GridView], [OptPledge], [OptCanadian], [OptActTypes], [OptInclude] FROM ["& _ 
                "Reports]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE ([ReportID] = @ReportID)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReportID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "ReportID"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "INSERT INTO [Reports] ([Name], [Type], [Category], [AllowEdit], [Layout], [Repor"& _ 
                "tStream], [GridView], [OptPledge], [OptCanadian], [OptActTypes], [OptInclude]) V"& _ 
                "ALUES (@Name, @Type, @Category, @AllowEdit, @Layout, @ReportStream, @GridView, @"& _ 
                "OptPledge, @OptCanadian, @OptActTypes, @OptInclude);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT last_insert_rowid();"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                ""
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Name"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Type"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Type"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Category"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Category"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AllowEdit"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "AllowEdit"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Layout"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Layout"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReportStream"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ReportStream"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GridView"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "GridView"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptPledge"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptPledge"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptCanadian"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptCanadian"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptActTypes"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptActTypes"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptInclude"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptInclude"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE [Reports] SET [Name] = @Name, [AllowEdit] = @AllowEdit, [OptPledge] = @Op"& _ 
                "tPledge, [OptCanadian] = @OptCanadian, [OptActTypes] = @OptActTypes, [OptInclude"& _ 
                "] = @OptInclude"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE ([ReportID] = @ReportID)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Name"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AllowEdit"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "AllowEdit"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptPledge"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptPledge"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptCanadian"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptCanadian"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptActTypes"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptActTypes"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@OptInclude"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "OptInclude"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReportID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "ReportID"
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE [Reports] SET [ReportStream] = @ReportStream"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE ([ReportID] = @ReportID)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReportStream"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ReportStream"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReportID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "ReportID"
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "DELETE FROM [Reports] WHERE ([AllowEdit] = 0)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetReportsSQLite.ReportsDataTable) As Integer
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByType_Tithes(ByVal dataTable As DataSetReportsSQLite.ReportsDataTable) As Integer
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByBasicOrActTypes(ByVal dataTable As DataSetReportsSQLite.ReportsDataTable, ByVal OptActTypes As Boolean) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OptActTypes,Boolean)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByReportID(ByVal dataTable As DataSetReportsSQLite.ReportsDataTable, ByVal ReportID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ReportID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertQuery(ByVal Name As String, ByVal Type As String, ByVal Category As String, ByVal AllowEdit As Boolean, ByVal Layout As String, ByVal ReportStream As String, ByVal GridView As String, ByVal OptPledge As Boolean, ByVal OptCanadian As Boolean, ByVal OptActTypes As Boolean, ByVal OptInclude As Boolean) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                command.Parameters(0).Value = CType(Name,String)
            End If
            If (Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Type")
            Else
                command.Parameters(1).Value = CType(Type,String)
            End If
            If (Category Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Category")
            Else
                command.Parameters(2).Value = CType(Category,String)
            End If
            command.Parameters(3).Value = CType(AllowEdit,Boolean)
            If (Layout Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Layout")
            Else
                command.Parameters(4).Value = CType(Layout,String)
            End If
            If (ReportStream Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReportStream")
            Else
                command.Parameters(5).Value = CType(ReportStream,String)
            End If
            If (GridView Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GridView")
            Else
                command.Parameters(6).Value = CType(GridView,String)
            End If
            command.Parameters(7).Value = CType(OptPledge,Boolean)
            command.Parameters(8).Value = CType(OptCanadian,Boolean)
            command.Parameters(9).Value = CType(OptActTypes,Boolean)
            command.Parameters(10).Value = CType(OptInclude,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateOptions(ByVal Name As String, ByVal AllowEdit As Boolean, ByVal OptPledge As Boolean, ByVal OptCanadian As Boolean, ByVal OptActTypes As Boolean, ByVal OptInclude As Boolean, ByVal ReportID As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                command.Parameters(0).Value = CType(Name,String)
            End If
            command.Parameters(1).Value = CType(AllowEdit,Boolean)
            command.Parameters(2).Value = CType(OptPledge,Boolean)
            command.Parameters(3).Value = CType(OptCanadian,Boolean)
            command.Parameters(4).Value = CType(OptActTypes,Boolean)
            command.Parameters(5).Value = CType(OptInclude,Boolean)
            command.Parameters(6).Value = CType(ReportID,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateReportStream(ByVal ReportStream As String, ByVal ReportID As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(6)
            If (ReportStream Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReportStream")
            Else
                command.Parameters(0).Value = CType(ReportStream,String)
            End If
            command.Parameters(1).Value = CType(ReportID,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteOriginalReports() As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(7)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSetReportsSQLite.ReportsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
End Namespace
