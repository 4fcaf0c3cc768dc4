Option Strict Off
Option Explicit On

Namespace DataSetTitherSQLiteTableAdapters
    
    '''<summary>
    '''Reads and writes the Tither table (donor names). FillByGiverType takes the names filter of the Tithes form; every choice but "Only Hidden Names" leaves out the Hidden names.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TitherTableAdapter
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
            tableMapping.DataSetTable = "Tither"
            tableMapping.ColumnMappings.Add("TitherID", "TitherID")
            tableMapping.ColumnMappings.Add("Envelope", "Envelope")
            tableMapping.ColumnMappings.Add("LabelName", "LabelName")
            tableMapping.ColumnMappings.Add("MiscInfo", "MiscInfo")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("Zip", "Zip")
            tableMapping.ColumnMappings.Add("Country", "Country")
            tableMapping.ColumnMappings.Add("Phone1", "Phone1")
            tableMapping.ColumnMappings.Add("Phone2", "Phone2")
            tableMapping.ColumnMappings.Add("Phone1Name", "Phone1Name")
            tableMapping.ColumnMappings.Add("Phone2Name", "Phone2Name")
            tableMapping.ColumnMappings.Add("Salutation", "Salutation")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("GiverType", "GiverType")
            tableMapping.ColumnMappings.Add("SendReportsViaEMail", "SendReportsViaEMail")
            tableMapping.ColumnMappings.Add("DontPrintLabel", "DontPrintLabel")
            tableMapping.ColumnMappings.Add("DontPrintDonationRpt", "DontPrintDonationRpt")
            tableMapping.ColumnMappings.Add("MailList1", "MailList1")
            tableMapping.ColumnMappings.Add("MailList2", "MailList2")
            tableMapping.ColumnMappings.Add("MailList3", "MailList3")
            tableMapping.ColumnMappings.Add("MailList4", "MailList4")
            tableMapping.ColumnMappings.Add("TitherNote", "TitherNote")
            tableMapping.ColumnMappings.Add("AppendDt", "AppendDt")
            Me._adapter.TableMappings.Add(tableMapping)
            Dim param As Global.System.Data.SQLite.SQLiteParameter
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Tither] WHERE ([TitherID] = @Original_TitherID)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Tither] ([TitherID], [Envelope], [LabelName], [MiscInfo], [Address]"& _ 
                ", [City], [State], [Zip], [Country], [Phone1], [Phone2], [Phone1Name], [Phone2Na"& _ 
                "me], [Salutation], [Email], [GiverType], [SendReportsViaEMail], [DontPrintLabel]"& _ 
                ", [DontPrintDonationRpt], [MailList1], [MailList2], [MailList3], [MailList4], [T"& _ 
                "itherNote], [AppendDt]) VALUES (@TitherID, @Envelope, @LabelName, @MiscInfo, @Ad"& _ 
                "dress, @City, @State, @Zip, @Country, @Phone1, @Phone2, @Phone1Name, @Phone2Name"& _ 
                ", @Salutation, @Email, @GiverType, @SendReportsViaEMail, @DontPrintLabel, @DontP"& _ 
                "rintDonationRpt, @MailList1, @MailList2, @MailList3, @MailList4, @TitherNote, @A"& _ 
                "ppendDt)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Envelope"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Envelope"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LabelName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "LabelName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MiscInfo"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MiscInfo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Address"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Address"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@City"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "City"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@State"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "State"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Zip"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Zip"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Country"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Country"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone1Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone2Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Salutation"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Salutation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Email"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Email"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GiverType"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "GiverType"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SendReportsViaEMail"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SendReportsViaEMail"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintLabel"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintLabel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintDonationRpt"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintDonationRpt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList1"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList2"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList3"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList4"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherNote"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "TitherNote"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AppendDt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "AppendDt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Tither] SET [Envelope] = @Envelope, [LabelName] = @LabelName, [MiscInfo]"& _ 
                " = @MiscInfo, [Address] = @Address, [City] = @City, [State] = @State, [Zip] = @Z"& _ 
                "ip, [Country] = @Country, [Phone1] = @Phone1, [Phone2] = @Phone2, [Phone1Name] ="& _ 
                " @Phone1Name, [Phone2Name] = @Phone2Name, [Salutation] = @Salutation, [Email] = "& _ 
                "@Email, [GiverType] = @GiverType, [SendReportsViaEMail] = @SendReportsViaEMail, "& _ 
                "[DontPrintLabel] = @DontPrintLabel, [DontPrintDonationRpt] = @DontPrintDonationR"& _ 
                "pt, [MailList1] = @MailList1, [MailList2] = @MailList2, [MailList3] = @MailList3"& _ 
                ", [MailList4] = @MailList4, [TitherNote] = @TitherNote, [AppendDt] = @AppendDt W"& _ 
                "HERE ([TitherID] = @Original_TitherID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Envelope"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Envelope"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LabelName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "LabelName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MiscInfo"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MiscInfo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Address"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Address"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@City"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "City"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@State"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "State"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Zip"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Zip"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Country"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Country"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone1Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone2Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Salutation"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Salutation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Email"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Email"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GiverType"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "GiverType"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SendReportsViaEMail"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SendReportsViaEMail"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintLabel"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintLabel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintDonationRpt"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintDonationRpt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList1"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList2"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList3"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList4"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherNote"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "TitherNote"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AppendDt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "AppendDt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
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
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [TitherID], [Envelope], [LabelName], [MiscInfo], [Address], [City], [Stat"& _ 
                "e], [Zip], [Country], [Phone1], [Phone2], [Phone1Name], [Phone2Name], [Salutatio"& _ 
                "n], [Email], [GiverType], [SendReportsViaEMail], [DontPrintLabel], [DontPrintDon"& _ 
                "ationRpt], [MailList1], [MailList2], [MailList3], [MailList4], [TitherNote], [Ap"& _ 
                "pendDt] FROM [Tither]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY [LabelName]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM [Tither]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT [TitherID], [Envelope], [LabelName], [MiscInfo], [Address], [City], [Stat"& _ 
                "e], [Zip], [Country], [Phone1], [Phone2], [Phone1Name], [Phone2Name], [Salutatio"& _ 
                "n], [Email], [GiverType], [SendReportsViaEMail], [DontPrintLabel], [DontPrintDon"& _ 
                "ationRpt], [MailList1], [MailList2], [MailList3], [MailList4], [TitherNote], [Ap"& _ 
                "pendDt] FROM [Tither]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE (CASE @GiverType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    WHEN 'All' THEN [GiverType] <> 'Hidden'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    WHEN 'All Names' THEN [GiverType] <> 'Hidden'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    WHEN 'Regular and Prospect' THEN [GiverType] IN ('Regular', 'Prospect')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    WHEN 'All Except One Time' THEN [GiverType] NOT IN ('One Time', 'Hidden')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    WHEN 'All Except Inactive' THEN [GiverType] NOT IN ('Inactive', 'Hidden')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    WHEN 'All Except Other' THEN [GiverType] NOT IN ('Other', 'Hidden')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    WHEN 'Only Hidden Names' THEN [GiverType] = 'Hidden'"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    ELSE [GiverType] = @GiverType END)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY [LabelName]"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GiverType"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "GiverType"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "INSERT INTO [Tither] ([Envelope], [LabelName], [MiscInfo], [Address], [City], [S"& _ 
                "tate], [Zip], [Country], [Phone1], [Phone2], [Phone1Name], [Phone2Name], [Saluta"& _ 
                "tion], [Email], [GiverType], [SendReportsViaEMail], [DontPrintLabel], [DontPrint"& _ 
                "DonationRpt], [MailList1], [MailList2], [MailList3], [MailList4], [TitherNote], "& _ 
                "[AppendDt]) VALUES (@Envelope, @LabelName, @MiscInfo, @Address, @City, @State, @"& _ 
                "Zip, @Country, @Phone1, @Phone2, @Phone1Name, @Phone2Name, @Salutation, @Email, "& _ 
                "@GiverType, @SendReportsViaEMail, @DontPrintLabel, @DontPrintDonationRpt, @MailL"& _ 
                "ist1, @MailList2, @MailList3, @MailList4, @TitherNote, @AppendDt);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT last_insert_rowid();"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                ""
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Envelope"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Envelope"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LabelName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "LabelName"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MiscInfo"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MiscInfo"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Address"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Address"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@City"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "City"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@State"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "State"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Zip"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Zip"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Country"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Country"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone1"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone2"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone1Name"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone2Name"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Salutation"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Salutation"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Email"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Email"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GiverType"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "GiverType"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SendReportsViaEMail"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SendReportsViaEMail"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintLabel"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintLabel"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintDonationRpt"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintDonationRpt"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList1"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList1"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList2"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList2"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList3"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList3"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList4"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList4"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherNote"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "TitherNote"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AppendDt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "AppendDt"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE [Tither] SET [Phone2] = ''"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE [Tither] SET [Envelope] = @Envelope, [LabelName] = @LabelName, [MiscInfo]"& _ 
                " = @MiscInfo, [Address] = @Address, [City] = @City, [State] = @State, [Zip] = @Z"& _ 
                "ip, [Country] = @Country, [Phone1] = @Phone1, [Phone2] = @Phone2, [Phone1Name] ="& _ 
                " @Phone1Name, [Phone2Name] = @Phone2Name, [Salutation] = @Salutation, [Email] = "& _ 
                "@Email, [GiverType] = @GiverType, [SendReportsViaEMail] = @SendReportsViaEMail, "& _ 
                "[DontPrintLabel] = @DontPrintLabel, [DontPrintDonationRpt] = @DontPrintDonationR"& _ 
                "pt, [MailList1] = @MailList1, [MailList2] = @MailList2, [MailList3] = @MailList3"& _ 
                ", [MailList4] = @MailList4, [TitherNote] = @TitherNote, [AppendDt] = @AppendDt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE ([TitherID] = @TitherID)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Envelope"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Envelope"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LabelName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "LabelName"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MiscInfo"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MiscInfo"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Address"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Address"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@City"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "City"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@State"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "State"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Zip"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Zip"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Country"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Country"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone1"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone2"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone1Name"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2Name"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Phone2Name"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Salutation"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Salutation"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Email"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Email"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GiverType"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "GiverType"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SendReportsViaEMail"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SendReportsViaEMail"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintLabel"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintLabel"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintDonationRpt"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintDonationRpt"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList1"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList1"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList2"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList2"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList3"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList3"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList4"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList4"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherNote"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "TitherNote"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AppendDt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "AppendDt"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            Me._commandCollection(5).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetTitherSQLite.TitherDataTable) As Integer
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteAllTither() As Integer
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByGiverType(ByVal dataTable As DataSetTitherSQLite.TitherDataTable, ByVal GiverType As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (GiverType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GiverType")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(GiverType,String)
            End If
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
        Public Overloads Overridable Function InsertQuery(ByVal Envelope As Long, ByVal LabelName As String, ByVal MiscInfo As String, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal Phone1 As String, ByVal Phone2 As String, ByVal Phone1Name As String, ByVal Phone2Name As String, ByVal Salutation As String, ByVal Email As String, ByVal GiverType As String, ByVal SendReportsViaEMail As Boolean, ByVal DontPrintLabel As Boolean, ByVal DontPrintDonationRpt As Boolean, ByVal MailList1 As Boolean, ByVal MailList2 As Boolean, ByVal MailList3 As Boolean, ByVal MailList4 As Boolean, ByVal TitherNote As String, ByVal AppendDt As Date) As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(Envelope,Long)
            If (LabelName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LabelName")
            Else
                command.Parameters(1).Value = CType(LabelName,String)
            End If
            If (MiscInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MiscInfo")
            Else
                command.Parameters(2).Value = CType(MiscInfo,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                command.Parameters(3).Value = CType(Address,String)
            End If
            If (City Is Nothing) Then
                Throw New Global.System.ArgumentNullException("City")
            Else
                command.Parameters(4).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Throw New Global.System.ArgumentNullException("State")
            Else
                command.Parameters(5).Value = CType(State,String)
            End If
            If (Zip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Zip")
            Else
                command.Parameters(6).Value = CType(Zip,String)
            End If
            If (Country Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Country")
            Else
                command.Parameters(7).Value = CType(Country,String)
            End If
            If (Phone1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone1")
            Else
                command.Parameters(8).Value = CType(Phone1,String)
            End If
            If (Phone2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone2")
            Else
                command.Parameters(9).Value = CType(Phone2,String)
            End If
            If (Phone1Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone1Name")
            Else
                command.Parameters(10).Value = CType(Phone1Name,String)
            End If
            If (Phone2Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone2Name")
            Else
                command.Parameters(11).Value = CType(Phone2Name,String)
            End If
            If (Salutation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Salutation")
            Else
                command.Parameters(12).Value = CType(Salutation,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                command.Parameters(13).Value = CType(Email,String)
            End If
            If (GiverType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GiverType")
            Else
                command.Parameters(14).Value = CType(GiverType,String)
            End If
            command.Parameters(15).Value = CType(SendReportsViaEMail,Boolean)
            command.Parameters(16).Value = CType(DontPrintLabel,Boolean)
            command.Parameters(17).Value = CType(DontPrintDonationRpt,Boolean)
            command.Parameters(18).Value = CType(MailList1,Boolean)
            command.Parameters(19).Value = CType(MailList2,Boolean)
            command.Parameters(20).Value = CType(MailList3,Boolean)
            command.Parameters(21).Value = CType(MailList4,Boolean)
            If (TitherNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TitherNote")
            Else
                command.Parameters(22).Value = CType(TitherNote,String)
            End If
            command.Parameters(23).Value = CType(AppendDt,Date)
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
        Public Overloads Overridable Function ReplaceAllPhone2WithBlank() As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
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
        Public Overloads Overridable Function UpdateTither(ByVal Envelope As Long, ByVal LabelName As String, ByVal MiscInfo As String, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal Phone1 As String, ByVal Phone2 As String, ByVal Phone1Name As String, ByVal Phone2Name As String, ByVal Salutation As String, ByVal Email As String, ByVal GiverType As String, ByVal SendReportsViaEMail As Boolean, ByVal DontPrintLabel As Boolean, ByVal DontPrintDonationRpt As Boolean, ByVal MailList1 As Boolean, ByVal MailList2 As Boolean, ByVal MailList3 As Boolean, ByVal MailList4 As Boolean, ByVal TitherNote As String, ByVal AppendDt As Date, ByVal TitherID As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(Envelope,Long)
            If (LabelName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LabelName")
            Else
                command.Parameters(1).Value = CType(LabelName,String)
            End If
            If (MiscInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MiscInfo")
            Else
                command.Parameters(2).Value = CType(MiscInfo,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                command.Parameters(3).Value = CType(Address,String)
            End If
            If (City Is Nothing) Then
                Throw New Global.System.ArgumentNullException("City")
            Else
                command.Parameters(4).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Throw New Global.System.ArgumentNullException("State")
            Else
                command.Parameters(5).Value = CType(State,String)
            End If
            If (Zip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Zip")
            Else
                command.Parameters(6).Value = CType(Zip,String)
            End If
            If (Country Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Country")
            Else
                command.Parameters(7).Value = CType(Country,String)
            End If
            If (Phone1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone1")
            Else
                command.Parameters(8).Value = CType(Phone1,String)
            End If
            If (Phone2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone2")
            Else
                command.Parameters(9).Value = CType(Phone2,String)
            End If
            If (Phone1Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone1Name")
            Else
                command.Parameters(10).Value = CType(Phone1Name,String)
            End If
            If (Phone2Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone2Name")
            Else
                command.Parameters(11).Value = CType(Phone2Name,String)
            End If
            If (Salutation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Salutation")
            Else
                command.Parameters(12).Value = CType(Salutation,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                command.Parameters(13).Value = CType(Email,String)
            End If
            If (GiverType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GiverType")
            Else
                command.Parameters(14).Value = CType(GiverType,String)
            End If
            command.Parameters(15).Value = CType(SendReportsViaEMail,Boolean)
            command.Parameters(16).Value = CType(DontPrintLabel,Boolean)
            command.Parameters(17).Value = CType(DontPrintDonationRpt,Boolean)
            command.Parameters(18).Value = CType(MailList1,Boolean)
            command.Parameters(19).Value = CType(MailList2,Boolean)
            command.Parameters(20).Value = CType(MailList3,Boolean)
            command.Parameters(21).Value = CType(MailList4,Boolean)
            If (TitherNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TitherNote")
            Else
                command.Parameters(22).Value = CType(TitherNote,String)
            End If
            command.Parameters(23).Value = CType(AppendDt,Date)
            command.Parameters(24).Value = CType(TitherID,Long)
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
        Public Overloads Overridable Function Update(ByVal dataTable As DataSetTitherSQLite.TitherDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
    End Class
End Namespace
