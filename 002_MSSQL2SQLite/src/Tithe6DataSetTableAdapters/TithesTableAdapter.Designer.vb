Namespace Tithe6DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TithesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
        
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
        Friend Property Connection() As Global.System.Data.SQLite.SQLiteConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                    
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SQLite.SQLiteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                    
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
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
            tableMapping.DataSetTable = "Tithes"
            tableMapping.ColumnMappings.Add("TithesID", "TithesID")
            tableMapping.ColumnMappings.Add("TitherID", "TitherID")
            tableMapping.ColumnMappings.Add("TitheAmt", "TitheAmt")
            tableMapping.ColumnMappings.Add("PledgeAmt", "PledgeAmt")
            tableMapping.ColumnMappings.Add("NonDeductAmt", "NonDeductAmt")
            tableMapping.ColumnMappings.Add("AccountNum", "AccountNum")
            tableMapping.ColumnMappings.Add("TheDate", "TheDate")
            tableMapping.ColumnMappings.Add("CheckNum", "CheckNum")
            tableMapping.ColumnMappings.Add("TithesNote", "TithesNote")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Tithes] WHERE (([TithesID] = @Original_TithesID) AND ([TitherID] = "& _ 
                "@Original_TitherID) AND ([TitheAmt] = @Original_TitheAmt) AND ([PledgeAmt] = @Ori"& _ 
                "ginal_PledgeAmt) AND ([NonDeductAmt] = @Original_NonDeductAmt) AND ([AccountNum]"& _ 
                " = @Original_AccountNum) AND ([TheDate] = @Original_TheDate) AND ([CheckNum] = @O"& _ 
                "riginal_CheckNum) AND ([TithesNote] = @Original_TithesNote))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TithesID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TithesID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TitheAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "TitheAmt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_PledgeAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "PledgeAmt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_NonDeductAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "NonDeductAmt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_AccountNum"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "AccountNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TheDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "TheDate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_CheckNum"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "CheckNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TithesNote"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "TithesNote"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Tithes] ([TithesID], [TitherID], [TitheAmt], [PledgeAmt], [NonDeduct"& _ 
                "Amt], [AccountNum], [TheDate], [CheckNum], [TithesNote]) VALUES (@TithesID, @Tit"& _ 
                "herID, @TitheAmt, @PledgeAmt, @NonDeductAmt, @AccountNum, @TheDate, @CheckNum, @T"& _ 
                "ithesNote)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TithesID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitheAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "TitheAmt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@PledgeAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "PledgeAmt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@NonDeductAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "NonDeductAmt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AccountNum"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "AccountNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TheDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "TheDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@CheckNum"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "CheckNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesNote"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "TithesNote"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Tithes] SET [TithesID] = @TithesID, [TitherID] = @TitherID, [TitheAmt] = "& _ 
                "@TitheAmt, [PledgeAmt] = @PledgeAmt, [NonDeductAmt] = @NonDeductAmt, [AccountNum"& _ 
                "] = @AccountNum, [TheDate] = @TheDate, [CheckNum] = @CheckNum, [TithesNote] = @T"& _ 
                "ithesNote WHERE (([TithesID] = @Original_TithesID) AND ([TitherID] = @Original_Ti"& _ 
                "therID) AND ([TitheAmt] = @Original_TitheAmt) AND ([PledgeAmt] = @Original_Pledg"& _ 
                "eAmt) AND ([NonDeductAmt] = @Original_NonDeductAmt) AND ([AccountNum] = @Original"& _ 
                "_AccountNum) AND ([TheDate] = @Original_TheDate) AND ([CheckNum] = @Original_Che"& _ 
                "ckNum) AND ([TithesNote] = @Original_TithesNote))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TithesID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitheAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "TitheAmt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@PledgeAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "PledgeAmt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@NonDeductAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "NonDeductAmt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AccountNum"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "AccountNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TheDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "TheDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@CheckNum"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "CheckNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesNote"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "TithesNote"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TithesID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TithesID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TitheAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "TitheAmt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_PledgeAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "PledgeAmt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_NonDeductAmt"
            param.DbType = Global.System.Data.DbType.Double
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "NonDeductAmt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_AccountNum"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "AccountNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TheDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "TheDate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_CheckNum"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "CheckNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TithesNote"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "TithesNote"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = Global.MSSQL2SQLite.My.MySettings.Default.Tithe6ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [TithesID], [TitherID], [TitheAmt], [PledgeAmt], [NonDeductAmt], [Account"& _ 
                "Num], [TheDate], [CheckNum], [TithesNote] FROM [Tithes]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM [Tithes] "
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Tithe6DataSet.TithesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As Tithe6DataSet.TithesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Tithe6DataSet.TithesDataTable = New Tithe6DataSet.TithesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Tithe6DataSet.TithesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Tithe6DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Tithes")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_TithesID As Long, ByVal Original_TitherID As Long, ByVal Original_TitheAmt As Double, ByVal Original_PledgeAmt As Double, ByVal Original_NonDeductAmt As Double, ByVal Original_AccountNum As String, ByVal Original_TheDate As Date, ByVal Original_CheckNum As String, ByVal Original_TithesNote As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_TithesID,Long)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_TitherID,Long)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_TitheAmt,Double)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_PledgeAmt,Double)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_NonDeductAmt,Double)
            If (Original_AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccountNum")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_AccountNum,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_TheDate,Date)
            If (Original_CheckNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CheckNum")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CheckNum,String)
            End If
            If (Original_TithesNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TithesNote")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_TithesNote,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal TithesID As Long, ByVal TitherID As Long, ByVal TitheAmt As Double, ByVal PledgeAmt As Double, ByVal NonDeductAmt As Double, ByVal AccountNum As String, ByVal TheDate As Date, ByVal CheckNum As String, ByVal TithesNote As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(TithesID,Long)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(TitherID,Long)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(TitheAmt,Double)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(PledgeAmt,Double)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(NonDeductAmt,Double)
            If (AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountNum")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AccountNum,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(TheDate,Date)
            If (CheckNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CheckNum")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CheckNum,String)
            End If
            If (TithesNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TithesNote")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(TithesNote,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal TithesID As Long, ByVal TitherID As Long, ByVal TitheAmt As Double, ByVal PledgeAmt As Double, ByVal NonDeductAmt As Double, ByVal AccountNum As String, ByVal TheDate As Date, ByVal CheckNum As String, ByVal TithesNote As String, ByVal Original_TithesID As Long, ByVal Original_TitherID As Long, ByVal Original_TitheAmt As Double, ByVal Original_PledgeAmt As Double, ByVal Original_NonDeductAmt As Double, ByVal Original_AccountNum As String, ByVal Original_TheDate As Date, ByVal Original_CheckNum As String, ByVal Original_TithesNote As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(TithesID,Long)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TitherID,Long)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TitheAmt,Double)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PledgeAmt,Double)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(NonDeductAmt,Double)
            If (AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountNum")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AccountNum,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TheDate,Date)
            If (CheckNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CheckNum")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CheckNum,String)
            End If
            If (TithesNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TithesNote")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TithesNote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_TithesID,Long)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_TitherID,Long)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_TitheAmt,Double)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_PledgeAmt,Double)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_NonDeductAmt,Double)
            If (Original_AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccountNum")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_AccountNum,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_TheDate,Date)
            If (Original_CheckNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CheckNum")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_CheckNum,String)
            End If
            If (Original_TithesNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TithesNote")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_TithesNote,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal TitherID As Long, ByVal TitheAmt As Double, ByVal PledgeAmt As Double, ByVal NonDeductAmt As Double, ByVal AccountNum As String, ByVal TheDate As Date, ByVal CheckNum As String, ByVal TithesNote As String, ByVal Original_TithesID As Long, ByVal Original_TitherID As Long, ByVal Original_TitheAmt As Double, ByVal Original_PledgeAmt As Double, ByVal Original_NonDeductAmt As Double, ByVal Original_AccountNum As String, ByVal Original_TheDate As Date, ByVal Original_CheckNum As String, ByVal Original_TithesNote As String) As Integer
            Return Me.Update(Original_TithesID, TitherID, TitheAmt, PledgeAmt, NonDeductAmt, AccountNum, TheDate, CheckNum, TithesNote, Original_TithesID, Original_TitherID, Original_TitheAmt, Original_PledgeAmt, Original_NonDeductAmt, Original_AccountNum, Original_TheDate, Original_CheckNum, Original_TithesNote)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAllQuery() As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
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
    End Class
    
End Namespace
