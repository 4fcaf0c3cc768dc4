Option Strict Off
Option Explicit On

Namespace DataSetDefaultsSQLiteTableAdapters
    
    '''<summary>
    '''Reads and writes the Defaults row. Its queries also return DonationBackColor, NondeductBackColor, PledgeBackColor, LastEnvNum and SmtpPort a second time under the same name with "1" added. SaveDefaults writes every column but PW1 and PW2.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DefaultsTableAdapter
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
            tableMapping.DataSetTable = "Defaults"
            tableMapping.ColumnMappings.Add("DefaultsID", "DefaultsID")
            tableMapping.ColumnMappings.Add("Header1", "Header1")
            tableMapping.ColumnMappings.Add("Header2", "Header2")
            tableMapping.ColumnMappings.Add("Header3", "Header3")
            tableMapping.ColumnMappings.Add("Header4", "Header4")
            tableMapping.ColumnMappings.Add("Canadian", "Canadian")
            tableMapping.ColumnMappings.Add("Pledge", "Pledge")
            tableMapping.ColumnMappings.Add("CheckNumbers", "CheckNumbers")
            tableMapping.ColumnMappings.Add("TithesNotes", "TithesNotes")
            tableMapping.ColumnMappings.Add("TitheStats", "TitheStats")
            tableMapping.ColumnMappings.Add("ActTypes", "ActTypes")
            tableMapping.ColumnMappings.Add("MailLists", "MailLists")
            tableMapping.ColumnMappings.Add("EMail", "EMail")
            tableMapping.ColumnMappings.Add("MinAmtForReceipt", "MinAmtForReceipt")
            tableMapping.ColumnMappings.Add("LastEnvNum", "LastEnvNum")
            tableMapping.ColumnMappings.Add("DonationMsg", "DonationMsg")
            tableMapping.ColumnMappings.Add("ReceiptMsg", "ReceiptMsg")
            tableMapping.ColumnMappings.Add("DonationBackColor", "DonationBackColor")
            tableMapping.ColumnMappings.Add("NondeductBackColor", "NondeductBackColor")
            tableMapping.ColumnMappings.Add("PledgeBackColor", "PledgeBackColor")
            tableMapping.ColumnMappings.Add("FindByZipEnvPh", "FindByZipEnvPh")
            tableMapping.ColumnMappings.Add("MailList1ToolTip", "MailList1ToolTip")
            tableMapping.ColumnMappings.Add("MailList2ToolTip", "MailList2ToolTip")
            tableMapping.ColumnMappings.Add("MailList3ToolTip", "MailList3ToolTip")
            tableMapping.ColumnMappings.Add("MailList4ToolTip", "MailList4ToolTip")
            tableMapping.ColumnMappings.Add("EMailName", "EMailName")
            tableMapping.ColumnMappings.Add("EMailAddress", "EMailAddress")
            tableMapping.ColumnMappings.Add("SmtpServer", "SmtpServer")
            tableMapping.ColumnMappings.Add("SmtpUser", "SmtpUser")
            tableMapping.ColumnMappings.Add("SmtpPassword", "SmtpPassword")
            tableMapping.ColumnMappings.Add("SmtpPort", "SmtpPort")
            tableMapping.ColumnMappings.Add("SmtpUseSPA", "SmtpUseSPA")
            tableMapping.ColumnMappings.Add("SmtpUseSSL", "SmtpUseSSL")
            tableMapping.ColumnMappings.Add("PW1", "PW1")
            tableMapping.ColumnMappings.Add("PW2", "PW2")
            tableMapping.ColumnMappings.Add("RegisterName", "RegisterName")
            tableMapping.ColumnMappings.Add("RegisterAddress", "RegisterAddress")
            tableMapping.ColumnMappings.Add("RegisterCity", "RegisterCity")
            tableMapping.ColumnMappings.Add("RegisterState", "RegisterState")
            tableMapping.ColumnMappings.Add("RegisterZip", "RegisterZip")
            tableMapping.ColumnMappings.Add("RegisterCountry", "RegisterCountry")
            tableMapping.ColumnMappings.Add("RegisterPhone", "RegisterPhone")
            tableMapping.ColumnMappings.Add("ContactName", "ContactName")
            tableMapping.ColumnMappings.Add("ContactAddress", "ContactAddress")
            tableMapping.ColumnMappings.Add("ContactCity", "ContactCity")
            tableMapping.ColumnMappings.Add("ContactState", "ContactState")
            tableMapping.ColumnMappings.Add("ContactZip", "ContactZip")
            tableMapping.ColumnMappings.Add("ContactCountry", "ContactCountry")
            tableMapping.ColumnMappings.Add("ContactPhone", "ContactPhone")
            tableMapping.ColumnMappings.Add("ContactEmail", "ContactEmail")
            tableMapping.ColumnMappings.Add("RegisteredCode", "RegisteredCode")
            tableMapping.ColumnMappings.Add("DonationBackColor1", "DonationBackColor1")
            tableMapping.ColumnMappings.Add("NondeductBackColor1", "NondeductBackColor1")
            tableMapping.ColumnMappings.Add("PledgeBackColor1", "PledgeBackColor1")
            tableMapping.ColumnMappings.Add("LastEnvNum1", "LastEnvNum1")
            tableMapping.ColumnMappings.Add("SmtpPort1", "SmtpPort1")
            Me._adapter.TableMappings.Add(tableMapping)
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
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [DefaultsID], [Header1], [Header2], [Header3], [Header4], [Canadian], [Pl"& _ 
                "edge], [CheckNumbers], [TithesNotes], [TitheStats], [ActTypes], [MailLists], [EM"& _ 
                "ail], [MinAmtForReceipt], [LastEnvNum], [DonationMsg], [ReceiptMsg], [DonationBa"& _ 
                "ckColor], [NondeductBackColor], [PledgeBackColor], [FindByZipEnvPh], [MailList1T"& _ 
                "oolTip], [MailList2ToolTip], [MailList3ToolTip], [MailList4ToolTip], [EMailName]"& _ 
                ", [EMailAddress], [SmtpServer], [SmtpUser], [SmtpPassword], [SmtpPort], [SmtpUse"& _ 
                "SPA], [SmtpUseSSL], [PW1], [PW2], [RegisterName], [RegisterAddress], [RegisterCi"& _ 
                "ty], [RegisterState], [RegisterZip], [RegisterCountry], [RegisterPhone], [Contac"& _ 
                "tName], [ContactAddress], [ContactCity], [ContactState], [ContactZip], [ContactC"& _ 
                "ountry], [ContactPhone], [ContactEmail], [RegisteredCode],"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "[DonationBackColor] AS [DonationBackColor1], [NondeductBackColor] AS [NondeductB"& _ 
                "ackColor1], [PledgeBackColor] AS [PledgeBackColor1], [LastEnvNum] AS [LastEnvNum"& _ 
                "1], [SmtpPort] AS [SmtpPort1]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM [Defaults]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT MAX([DefaultsID]) FROM [Defaults]"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT [DefaultsID], [Header1], [Header2], [Header3], [Header4], [Canadian], [Pl"& _ 
                "edge], [CheckNumbers], [TithesNotes], [TitheStats], [ActTypes], [MailLists], [EM"& _ 
                "ail], [MinAmtForReceipt], [LastEnvNum], [DonationMsg], [ReceiptMsg], [DonationBa"& _ 
                "ckColor], [NondeductBackColor], [PledgeBackColor], [FindByZipEnvPh], [MailList1T"& _ 
                "oolTip], [MailList2ToolTip], [MailList3ToolTip], [MailList4ToolTip], [EMailName]"& _ 
                ", [EMailAddress], [SmtpServer], [SmtpUser], [SmtpPassword], [SmtpPort], [SmtpUse"& _ 
                "SPA], [SmtpUseSSL], [PW1], [PW2], [RegisterName], [RegisterAddress], [RegisterCi"& _ 
                "ty], [RegisterState], [RegisterZip], [RegisterCountry], [RegisterPhone], [Contac"& _ 
                "tName], [ContactAddress], [ContactCity], [ContactState], [ContactZip], [ContactC"& _ 
                "ountry], [ContactPhone], [ContactEmail], [RegisteredCode],"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "[DonationBackColor] AS [DonationBackColor1], [NondeductBackColor] AS [NondeductB"& _ 
                "ackColor1], [PledgeBackColor] AS [PledgeBackColor1], [LastEnvNum] AS [LastEnvNum"& _ 
                "1], [SmtpPort] AS [SmtpPort1]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM [Defaults]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE ([DefaultsID] = @DefaultsID)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DefaultsID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "DefaultsID"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT [LastEnvNum] FROM [Defaults] WHERE ([DefaultsID] = @DefaultsID)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DefaultsID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "DefaultsID"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE [Defaults] SET [LastEnvNum] = @LastEnvNum WHERE ([DefaultsID] = @Defaults"& _ 
                "ID)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LastEnvNum"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "LastEnvNum"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DefaultsID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "DefaultsID"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE [Defaults] SET [PW1] = @PW1 WHERE ([DefaultsID] = @DefaultsID)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@PW1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "PW1"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DefaultsID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "DefaultsID"
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE [Defaults] SET [Header1] = @Header1, [Header2] = @Header2, [Header3] = @H"& _ 
                "eader3, [Header4] = @Header4, [Canadian] = @Canadian, [Pledge] = @Pledge, [Check"& _ 
                "Numbers] = @CheckNumbers, [TithesNotes] = @TithesNotes, [TitheStats] = @TitheSta"& _ 
                "ts, [ActTypes] = @ActTypes, [MailLists] = @MailLists, [EMail] = @EMail, [MinAmtF"& _ 
                "orReceipt] = @MinAmtForReceipt, [LastEnvNum] = @LastEnvNum, [DonationMsg] = @Don"& _ 
                "ationMsg, [ReceiptMsg] = @ReceiptMsg, [DonationBackColor] = @DonationBackColor, "& _ 
                "[NondeductBackColor] = @NondeductBackColor, [PledgeBackColor] = @PledgeBackColor"& _ 
                ", [FindByZipEnvPh] = @FindByZipEnvPh, [MailList1ToolTip] = @MailList1ToolTip, [M"& _ 
                "ailList2ToolTip] = @MailList2ToolTip, [MailList3ToolTip] = @MailList3ToolTip, [M"& _ 
                "ailList4ToolTip] = @MailList4ToolTip, [EMailName] = @EMailName, [EMailAddress] ="& _ 
                " @EMailAddress, [SmtpServer] = @SmtpServer, [SmtpUser] = @SmtpUser, [SmtpPasswor"& _ 
                "d] = @SmtpPassword, [SmtpPort] = @SmtpPort, [SmtpUseSPA] = @SmtpUseSPA, [SmtpUse"& _ 
                "SSL] = @SmtpUseSSL, [RegisterName] = @RegisterName, [RegisterAddress] = @Registe"& _ 
                "rAddress, [RegisterCity] = @RegisterCity, [RegisterState] = @RegisterState, [Reg"& _ 
                "isterZip] = @RegisterZip, [RegisterCountry] = @RegisterCountry, [RegisterPhone] "& _ 
                "= @RegisterPhone, [ContactName] = @ContactName, [ContactAddress] = @ContactAddre"& _ 
                "ss, [ContactCity] = @ContactCity, [ContactState] = @ContactState, [ContactZip] ="& _ 
                " @ContactZip, [ContactCountry] = @ContactCountry, [ContactPhone] = @ContactPhone"& _ 
                ", [ContactEmail] = @ContactEmail, [RegisteredCode] = @RegisteredCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE ([DefaultsID] = @DefaultsID)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Header1"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Header1"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Header2"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Header2"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Header3"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Header3"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Header4"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "Header4"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Canadian"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "Canadian"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Pledge"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "Pledge"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@CheckNumbers"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "CheckNumbers"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TithesNotes"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "TithesNotes"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitheStats"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "TitheStats"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ActTypes"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "ActTypes"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailLists"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailLists"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EMail"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "EMail"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MinAmtForReceipt"
            param.DbType = Global.System.Data.DbType.Decimal
            param.DbType = Global.System.Data.DbType.Double
            param.SourceColumn = "MinAmtForReceipt"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LastEnvNum"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "LastEnvNum"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DonationMsg"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "DonationMsg"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReceiptMsg"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ReceiptMsg"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DonationBackColor"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "DonationBackColor"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@NondeductBackColor"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "NondeductBackColor"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@PledgeBackColor"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "PledgeBackColor"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@FindByZipEnvPh"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "FindByZipEnvPh"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList1ToolTip"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MailList1ToolTip"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList2ToolTip"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MailList2ToolTip"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList3ToolTip"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MailList3ToolTip"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList4ToolTip"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "MailList4ToolTip"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EMailName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "EMailName"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EMailAddress"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "EMailAddress"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SmtpServer"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "SmtpServer"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SmtpUser"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "SmtpUser"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SmtpPassword"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "SmtpPassword"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SmtpPort"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "SmtpPort"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SmtpUseSPA"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SmtpUseSPA"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SmtpUseSSL"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SmtpUseSSL"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@RegisterName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "RegisterName"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@RegisterAddress"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "RegisterAddress"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@RegisterCity"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "RegisterCity"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@RegisterState"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "RegisterState"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@RegisterZip"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "RegisterZip"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@RegisterCountry"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "RegisterCountry"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@RegisterPhone"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "RegisterPhone"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ContactName"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ContactName"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ContactAddress"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ContactAddress"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ContactCity"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ContactCity"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ContactState"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ContactState"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ContactZip"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ContactZip"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ContactCountry"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ContactCountry"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ContactPhone"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ContactPhone"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ContactEmail"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "ContactEmail"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@RegisteredCode"
            param.DbType = Global.System.Data.DbType.String
            param.SourceColumn = "RegisteredCode"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DefaultsID"
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "DefaultsID"
            Me._commandCollection(6).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetDefaultsSQLite.DefaultsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetLastDefaultsID() As Object
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillGetRowByID(ByVal dataTable As DataSetDefaultsSQLite.DefaultsDataTable, ByVal DefaultsID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(DefaultsID,Long)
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
        Public Overloads Overridable Function GetRowByID(ByVal DefaultsID As Long) As DataSetDefaultsSQLite.DefaultsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(DefaultsID,Long)
            Dim dataTable As DataSetDefaultsSQLite.DefaultsDataTable = New DataSetDefaultsSQLite.DefaultsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetLastEnvNum(ByVal DefaultsID As Long) As Global.System.Nullable(Of Long)
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(DefaultsID,Long)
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
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function SaveLastEnvNum(ByVal LastEnvNum As Long, ByVal DefaultsID As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(LastEnvNum,Long)
            command.Parameters(1).Value = CType(DefaultsID,Long)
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
        Public Overloads Overridable Function SavePW1(ByVal PW1 As String, ByVal DefaultsID As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            If (PW1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PW1")
            Else
                command.Parameters(0).Value = CType(PW1,String)
            End If
            command.Parameters(1).Value = CType(DefaultsID,Long)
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
        Public Overloads Overridable Function SaveDefaults(ByVal Header1 As String, ByVal Header2 As String, ByVal Header3 As String, ByVal Header4 As String, ByVal Canadian As Boolean, ByVal Pledge As Boolean, ByVal CheckNumbers As Boolean, ByVal TithesNotes As Boolean, ByVal TitheStats As Boolean, ByVal ActTypes As Boolean, ByVal MailLists As Boolean, ByVal EMail As Boolean, ByVal MinAmtForReceipt As Decimal, ByVal LastEnvNum As Long, ByVal DonationMsg As String, ByVal ReceiptMsg As String, ByVal DonationBackColor As Long, ByVal NondeductBackColor As Long, ByVal PledgeBackColor As Long, ByVal FindByZipEnvPh As String, ByVal MailList1ToolTip As String, ByVal MailList2ToolTip As String, ByVal MailList3ToolTip As String, ByVal MailList4ToolTip As String, ByVal EMailName As String, ByVal EMailAddress As String, ByVal SmtpServer As String, ByVal SmtpUser As String, ByVal SmtpPassword As String, ByVal SmtpPort As Long, ByVal SmtpUseSPA As Boolean, ByVal SmtpUseSSL As Boolean, ByVal RegisterName As String, ByVal RegisterAddress As String, ByVal RegisterCity As String, ByVal RegisterState As String, ByVal RegisterZip As String, ByVal RegisterCountry As String, ByVal RegisterPhone As String, ByVal ContactName As String, ByVal ContactAddress As String, ByVal ContactCity As String, ByVal ContactState As String, ByVal ContactZip As String, ByVal ContactCountry As String, ByVal ContactPhone As String, ByVal ContactEmail As String, ByVal RegisteredCode As String, ByVal DefaultsID As Long) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(6)
            If (Header1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Header1")
            Else
                command.Parameters(0).Value = CType(Header1,String)
            End If
            If (Header2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Header2")
            Else
                command.Parameters(1).Value = CType(Header2,String)
            End If
            If (Header3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Header3")
            Else
                command.Parameters(2).Value = CType(Header3,String)
            End If
            If (Header4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Header4")
            Else
                command.Parameters(3).Value = CType(Header4,String)
            End If
            command.Parameters(4).Value = CType(Canadian,Boolean)
            command.Parameters(5).Value = CType(Pledge,Boolean)
            command.Parameters(6).Value = CType(CheckNumbers,Boolean)
            command.Parameters(7).Value = CType(TithesNotes,Boolean)
            command.Parameters(8).Value = CType(TitheStats,Boolean)
            command.Parameters(9).Value = CType(ActTypes,Boolean)
            command.Parameters(10).Value = CType(MailLists,Boolean)
            command.Parameters(11).Value = CType(EMail,Boolean)
            command.Parameters(12).Value = CType(MinAmtForReceipt,Decimal)
            command.Parameters(13).Value = CType(LastEnvNum,Long)
            If (DonationMsg Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DonationMsg")
            Else
                command.Parameters(14).Value = CType(DonationMsg,String)
            End If
            If (ReceiptMsg Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReceiptMsg")
            Else
                command.Parameters(15).Value = CType(ReceiptMsg,String)
            End If
            command.Parameters(16).Value = CType(DonationBackColor,Long)
            command.Parameters(17).Value = CType(NondeductBackColor,Long)
            command.Parameters(18).Value = CType(PledgeBackColor,Long)
            If (FindByZipEnvPh Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FindByZipEnvPh")
            Else
                command.Parameters(19).Value = CType(FindByZipEnvPh,String)
            End If
            If (MailList1ToolTip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailList1ToolTip")
            Else
                command.Parameters(20).Value = CType(MailList1ToolTip,String)
            End If
            If (MailList2ToolTip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailList2ToolTip")
            Else
                command.Parameters(21).Value = CType(MailList2ToolTip,String)
            End If
            If (MailList3ToolTip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailList3ToolTip")
            Else
                command.Parameters(22).Value = CType(MailList3ToolTip,String)
            End If
            If (MailList4ToolTip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailList4ToolTip")
            Else
                command.Parameters(23).Value = CType(MailList4ToolTip,String)
            End If
            If (EMailName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMailName")
            Else
                command.Parameters(24).Value = CType(EMailName,String)
            End If
            If (EMailAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMailAddress")
            Else
                command.Parameters(25).Value = CType(EMailAddress,String)
            End If
            If (SmtpServer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmtpServer")
            Else
                command.Parameters(26).Value = CType(SmtpServer,String)
            End If
            If (SmtpUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmtpUser")
            Else
                command.Parameters(27).Value = CType(SmtpUser,String)
            End If
            If (SmtpPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmtpPassword")
            Else
                command.Parameters(28).Value = CType(SmtpPassword,String)
            End If
            command.Parameters(29).Value = CType(SmtpPort,Long)
            command.Parameters(30).Value = CType(SmtpUseSPA,Boolean)
            command.Parameters(31).Value = CType(SmtpUseSSL,Boolean)
            If (RegisterName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegisterName")
            Else
                command.Parameters(32).Value = CType(RegisterName,String)
            End If
            If (RegisterAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegisterAddress")
            Else
                command.Parameters(33).Value = CType(RegisterAddress,String)
            End If
            If (RegisterCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegisterCity")
            Else
                command.Parameters(34).Value = CType(RegisterCity,String)
            End If
            If (RegisterState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegisterState")
            Else
                command.Parameters(35).Value = CType(RegisterState,String)
            End If
            If (RegisterZip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegisterZip")
            Else
                command.Parameters(36).Value = CType(RegisterZip,String)
            End If
            If (RegisterCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegisterCountry")
            Else
                command.Parameters(37).Value = CType(RegisterCountry,String)
            End If
            If (RegisterPhone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegisterPhone")
            Else
                command.Parameters(38).Value = CType(RegisterPhone,String)
            End If
            If (ContactName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactName")
            Else
                command.Parameters(39).Value = CType(ContactName,String)
            End If
            If (ContactAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactAddress")
            Else
                command.Parameters(40).Value = CType(ContactAddress,String)
            End If
            If (ContactCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactCity")
            Else
                command.Parameters(41).Value = CType(ContactCity,String)
            End If
            If (ContactState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactState")
            Else
                command.Parameters(42).Value = CType(ContactState,String)
            End If
            If (ContactZip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactZip")
            Else
                command.Parameters(43).Value = CType(ContactZip,String)
            End If
            If (ContactCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactCountry")
            Else
                command.Parameters(44).Value = CType(ContactCountry,String)
            End If
            If (ContactPhone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactPhone")
            Else
                command.Parameters(45).Value = CType(ContactPhone,String)
            End If
            If (ContactEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactEmail")
            Else
                command.Parameters(46).Value = CType(ContactEmail,String)
            End If
            If (RegisteredCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegisteredCode")
            Else
                command.Parameters(47).Value = CType(RegisteredCode,String)
            End If
            command.Parameters(48).Value = CType(DefaultsID,Long)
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
