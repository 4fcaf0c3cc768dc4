Option Strict Off
Option Explicit On

Namespace DataSetTithesSQLiteTableAdapters
    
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
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Tithes] WHERE (([TithesID] = @Original_TithesID) AND ([TitherID] = @"& _ 
                "Original_TitherID) AND ([TitheAmt] = @Original_TitheAmt) AND ([PledgeAmt] = @Ori"& _ 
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
            param.DbType = Global.System.Data.DbType.String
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
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "CheckNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TithesNote"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "TithesNote"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Tithes] ([TithesID], [TitherID], [TitheAmt], [PledgeAmt], [NonDedu"& _ 
                "ctAmt], [AccountNum], [TheDate], [CheckNum], [TithesNote]) VALUES (@TithesID, @T"& _ 
                "itherID, @TitheAmt, @PledgeAmt, @NonDeductAmt, @AccountNum, @TheDate, @CheckNum,"& _ 
                " @TithesNote)"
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
            param.DbType = Global.System.Data.DbType.String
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
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "CheckNum"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesNote"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "TithesNote"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Tithes] SET [TithesID] = @TithesID, [TitherID] = @TitherID, [TitheAmt] ="& _ 
                " @TitheAmt, [PledgeAmt] = @PledgeAmt, [NonDeductAmt] = @NonDeductAmt, [AccountNu"& _ 
                "m] = @AccountNum, [TheDate] = @TheDate, [CheckNum] = @CheckNum, [TithesNote] = @"& _ 
                "TithesNote WHERE (([TithesID] = @Original_TithesID) AND ([TitherID] = @Original_"& _ 
                "TitherID) AND ([TitheAmt] = @Original_TitheAmt) AND ([PledgeAmt] = @Original_Ple"& _ 
                "dgeAmt) AND ([NonDeductAmt] = @Original_NonDeductAmt) AND ([AccountNum] = @Origi"& _ 
                "nal_AccountNum) AND ([TheDate] = @Original_TheDate) AND ([CheckNum] = @Original_"& _ 
                "CheckNum) AND ([TithesNote] = @Original_TithesNote))"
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
            param.DbType = Global.System.Data.DbType.String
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
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "CheckNum"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesNote"
            param.DbType = Global.System.Data.DbType.String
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
            param.DbType = Global.System.Data.DbType.String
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
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "CheckNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TithesNote"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "TithesNote"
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
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(19) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [TithesID], [TitherID], [TitheAmt], [PledgeAmt], [NonDeductAmt], [Account"& _ 
                "Num], [TheDate], [CheckNum], [TithesNote] FROM [Tithes]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "BEGIN TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE Accounts "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET ACCOUNTNUM = @AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (ACC"& _ 
                "OUNTNUM = @Original_AccountNum);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE Tithes "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET ACCOUNTNUM = @AccountN"& _ 
                "um"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (ACCOUNTNUM = @Original_AccountNum);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"END TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AccountNum"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "AccountNum"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_AccountNum"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "AccountNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "BEGIN TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE Accounts Set ACCOUNTTYPE = 'Nondeductible'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                " (ACCOUNTNUM = @AccountNum);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE Tithes "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET NONDEDUCTAMT = TITHEAMT"& _ 
                ", TITHEAMT = 0.00"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ACCOUNTNUM = @AccountNum);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "END TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AccountNum"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "AccountNum"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "BEGIN TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE Accounts Set ACCOUNTTYPE = 'Deductible'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                " (ACCOUNTNUM =@AccountNum);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE Tithes "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET TITHEAMT = N"& _ 
                "ONDEDUCTAMT, NONDEDUCTAMT = 0.00"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ACCOUNTNUM = @AccountNum);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "END TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AccountNum"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "AccountNum"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "BEGIN TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DELETE FROM Tithes WHERE (ACCOUNTNUM = @AccountNum);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DELETE FROM Ac"& _ 
                "counts WHERE (ACCOUNTNUM = @AccountNum);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"END TRANSACTION;"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AccountNum"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "AccountNum"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "DELETE FROM [Tithes]"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "DELETE FROM Tithes WHERE TITHESID = @TithesID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "TithesID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "DELETE FROM Tithes"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (TheDate BETWEEN @StartDate AND @EndDate)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(7).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(7).Parameters.Add(param)
            Me._commandCollection(8) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "DELETE FROM Tithes"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     NOT EXISTS (SELECT 1 FROM Tither WHERE Tither.TitherID = Tithes.TitherID)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "BEGIN TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DELETE FROM Tithes WHERE (TITHERID = @TitherID);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DELETE FROM T"& _ 
                "ither WHERE (TITHERID = @TitherID);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"END TRANSACTION;"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            Me._commandCollection(9).Parameters.Add(param)
            Me._commandCollection(10) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT AccountNum, CheckNum, NonDeductAmt, PledgeAmt, TheDate, TitheAmt, TitherI"& _ 
                "D, TithesID, TithesNote FROM Tithes WHERE (TitherID = @TitherID)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "TitherID"
            Me._commandCollection(10).Parameters.Add(param)
            Me._commandCollection(11) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT AccountNum, CheckNum, NonDeductAmt, PledgeAmt, TheDate, TitheAmt, TitherI"& _ 
                "D, TithesID, TithesNote FROM Tithes WHERE (TitherID = @TitherID) AND (PledgeAmt "& _ 
                "IS NULL OR PledgeAmt < 0.01)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "TitherID"
            Me._commandCollection(11).Parameters.Add(param)
            Me._commandCollection(12) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT AccountNum, CheckNum, NonDeductAmt, PledgeAmt, TheDate, TitheAmt, TitherI"& _ 
                "D, TithesID, TithesNote FROM Tithes WHERE (TithesID = @TithesID)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "TithesID"
            Me._commandCollection(12).Parameters.Add(param)
            Me._commandCollection(13) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "BEGIN TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE [Tithes] "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET [NonDeductAmt] = [TitheAmt],"& _ 
                "[TitheAmt] = 0.00 "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE ([TitheAmt] > 0.00) AND ([AccountNum] in (select [AccountNum] f"& _ 
                "rom accounts where [AccountType] = ""Nondeductible""));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"END TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT        AccountType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Accounts"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (AccountNum "& _ 
                "= @AccountNum)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AccountNum"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 10
            param.SourceColumn = "AccountNum"
            Me._commandCollection(14).Parameters.Add(param)
            Me._commandCollection(15) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "INSERT INTO [Tithes] ([TitherID], [TitheAmt], [PledgeAmt], [NonDeductAmt], [Acco"& _ 
                "untNum], [TheDate], [CheckNum], [TithesNote]) VALUES (@TitherID, @TitheAmt, @Ple"& _ 
                "dgeAmt, @NonDeductAmt, @AccountNum, @TheDate, @CheckNum, @TithesNote);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT last_insert_rowid();"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "TitherID"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitheAmt"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Double
            param.Size = 8
            param.SourceColumn = "TitheAmt"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@PledgeAmt"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Double
            param.Size = 8
            param.SourceColumn = "PledgeAmt"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@NonDeductAmt"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Double
            param.Size = 8
            param.SourceColumn = "NonDeductAmt"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AccountNum"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 10
            param.SourceColumn = "AccountNum"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TheDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@CheckNum"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 50
            param.SourceColumn = "CheckNum"
            Me._commandCollection(15).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesNote"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "TithesNote"
            Me._commandCollection(15).Parameters.Add(param)
            Me._commandCollection(16) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "UPDATE [Tithes] SET [TheDate] = REPLACE(TheDate,@DateToReplaceStr,@ReplacementDa"& _ 
                "teStr)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DateToReplaceStr"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 10
            Me._commandCollection(16).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReplacementDateStr"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 10
            Me._commandCollection(16).Parameters.Add(param)
            Me._commandCollection(17) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "BEGIN TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE Tithes "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET ACCOUNTNUM = @AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  ("& _ 
                "ACCOUNTNUM = @Original_AccountNum);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DELETE FROM Accounts WHERE (ACCOUNTNUM = @Original_AccountNu"& _ 
                "m);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"END TRANSACTION;"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AccountNum"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "AccountNum"
            Me._commandCollection(17).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_AccountNum"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "AccountNum"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(17).Parameters.Add(param)
            Me._commandCollection(18) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "BEGIN TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE [Tithes] "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET [TitherID] = @TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  [TitherID] "& _ 
                "= @MergeTitherID;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DELETE FROM [Tither] WHERE ([TitherID] = @MergeTitherID);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "END TRANSACTION;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            Me._commandCollection(18).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MergeTitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            Me._commandCollection(18).Parameters.Add(param)
            Me._commandCollection(19) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "UPDATE Tithes SET TITHEAMT = @TitheAmt, PLEDGEAMT = @PledgeAmt, NONDEDUCTAMT = @"& _ 
                "NonDeductAmt, ACCOUNTNUM = @AccountNum, THEDATE = @TheDate, CHECKNUM = @CheckNum,"& _ 
                " TITHESNOTE = @TithesNote "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE TITHESID = @TithesID"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitheAmt"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Double
            param.Size = 8
            param.SourceColumn = "TitheAmt"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@PledgeAmt"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Double
            param.Size = 8
            param.SourceColumn = "PledgeAmt"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@NonDeductAmt"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Double
            param.Size = 8
            param.SourceColumn = "NonDeductAmt"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AccountNum"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 10
            param.SourceColumn = "AccountNum"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TheDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@CheckNum"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 50
            param.SourceColumn = "CheckNum"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesNote"
            param.DbType = Global.System.Data.DbType.String
            param.Size = 2147483647
            param.SourceColumn = "TithesNote"
            Me._commandCollection(19).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "TithesID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._commandCollection(19).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetTithesSQLite.TithesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSetTithesSQLite.TithesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSetTithesSQLite.TithesDataTable = New DataSetTithesSQLite.TithesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTitherID(ByVal dataTable As DataSetTithesSQLite.TithesDataTable, ByVal TitherID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TitherID,Long)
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
        Public Overloads Overridable Function GetDataByTitherID(ByVal TitherID As Long) As DataSetTithesSQLite.TithesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TitherID,Long)
            Dim dataTable As DataSetTithesSQLite.TithesDataTable = New DataSetTithesSQLite.TithesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTitherIDNoPledges(ByVal dataTable As DataSetTithesSQLite.TithesDataTable, ByVal TitherID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TitherID,Long)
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
        Public Overloads Overridable Function GetDataByTitherIDNoPledges(ByVal TitherID As Long) As DataSetTithesSQLite.TithesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TitherID,Long)
            Dim dataTable As DataSetTithesSQLite.TithesDataTable = New DataSetTithesSQLite.TithesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillGetRowByTithesID(ByVal dataTable As DataSetTithesSQLite.TithesDataTable, ByVal TithesID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TithesID,Long)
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
        Public Overloads Overridable Function GetDataGetRowByTithesID(ByVal TithesID As Long) As DataSetTithesSQLite.TithesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TithesID,Long)
            Dim dataTable As DataSetTithesSQLite.TithesDataTable = New DataSetTithesSQLite.TithesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSetTithesSQLite.TithesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSetTithesSQLite) As Integer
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function ChangeAccountNum(ByVal AccountNum As String, ByVal Original_AccountNum As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            If (AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountNum")
            Else
                command.Parameters(0).Value = CType(AccountNum,String)
            End If
            If (Original_AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccountNum")
            Else
                command.Parameters(1).Value = CType(Original_AccountNum,String)
            End If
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
        Public Overloads Overridable Function ChangeDeductibleToNonDeduct(ByVal AccountNum As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountNum")
            Else
                command.Parameters(0).Value = CType(AccountNum,String)
            End If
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
        Public Overloads Overridable Function ChangeNonDeductToDeductible(ByVal AccountNum As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            If (AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountNum")
            Else
                command.Parameters(0).Value = CType(AccountNum,String)
            End If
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
        Public Overloads Overridable Function DeleteAccount(ByVal AccountNum As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
            If (AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountNum")
            Else
                command.Parameters(0).Value = CType(AccountNum,String)
            End If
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
        Public Overloads Overridable Function DeleteAllTithes() As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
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
        Public Overloads Overridable Function DeleteDonationByID(ByVal TithesID As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(TithesID,Long)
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
        Public Overloads Overridable Function DeleteDonationsByDateRange(ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(7)
            command.Parameters(0).Value = CType(StartDate,Date)
            command.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function DeleteOrphanDonations() As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(8)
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
        Public Overloads Overridable Function DeleteTitherByID(ByVal TitherID As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(9)
            command.Parameters(0).Value = CType(TitherID,Long)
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
        Public Overloads Overridable Function FixNondeductAmt() As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(13)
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
        Public Overloads Overridable Function GetAccountType(ByVal AccountNum As String) As String
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(14)
            If (AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountNum")
            Else
                command.Parameters(0).Value = CType(AccountNum,String)
            End If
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
                Return CType(returnValue,String)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertQuery(ByVal TitherID As Long, ByVal TitheAmt As Decimal, ByVal PledgeAmt As Decimal, ByVal NonDeductAmt As Decimal, ByVal AccountNum As String, ByVal TheDate As Date, ByVal CheckNum As String, ByVal TithesNote As String) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(15)
            command.Parameters(0).Value = CType(TitherID,Long)
            command.Parameters(1).Value = CType(TitheAmt,Decimal)
            command.Parameters(2).Value = CType(PledgeAmt,Decimal)
            command.Parameters(3).Value = CType(NonDeductAmt,Decimal)
            If (AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountNum")
            Else
                command.Parameters(4).Value = CType(AccountNum,String)
            End If
            command.Parameters(5).Value = CType(TheDate,Date)
            If (CheckNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CheckNum")
            Else
                command.Parameters(6).Value = CType(CheckNum,String)
            End If
            If (TithesNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TithesNote")
            Else
                command.Parameters(7).Value = CType(TithesNote,String)
            End If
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
        Public Overloads Overridable Function MassReplaceDateWithNewDate(ByVal DateToReplaceStr As String, ByVal ReplacementDateStr As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(16)
            If (DateToReplaceStr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DateToReplaceStr")
            Else
                command.Parameters(0).Value = CType(DateToReplaceStr,String)
            End If
            If (ReplacementDateStr Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReplacementDateStr")
            Else
                command.Parameters(1).Value = CType(ReplacementDateStr,String)
            End If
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
        Public Overloads Overridable Function MergeAccounts(ByVal AccountNum As String, ByVal Original_AccountNum As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(17)
            If (AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountNum")
            Else
                command.Parameters(0).Value = CType(AccountNum,String)
            End If
            If (Original_AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AccountNum")
            Else
                command.Parameters(1).Value = CType(Original_AccountNum,String)
            End If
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
        Public Overloads Overridable Function MergeNames(ByVal TitherID As Long, ByVal MergeTitherID As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(18)
            command.Parameters(0).Value = CType(TitherID,Long)
            command.Parameters(1).Value = CType(MergeTitherID,Long)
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
        Public Overloads Overridable Function SaveChanges(ByVal TitheAmt As Decimal, ByVal PledgeAmt As Decimal, ByVal NonDeductAmt As Decimal, ByVal AccountNum As String, ByVal TheDate As Date, ByVal CheckNum As String, ByVal TithesNote As String, ByVal TithesID As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(19)
            command.Parameters(0).Value = CType(TitheAmt,Decimal)
            command.Parameters(1).Value = CType(PledgeAmt,Decimal)
            command.Parameters(2).Value = CType(NonDeductAmt,Decimal)
            If (AccountNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AccountNum")
            Else
                command.Parameters(3).Value = CType(AccountNum,String)
            End If
            command.Parameters(4).Value = CType(TheDate,Date)
            If (CheckNum Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CheckNum")
            Else
                command.Parameters(5).Value = CType(CheckNum,String)
            End If
            If (TithesNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TithesNote")
            Else
                command.Parameters(6).Value = CType(TithesNote,String)
            End If
            command.Parameters(7).Value = CType(TithesID,Long)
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
