Namespace Tithe6DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class DefaultsTableAdapter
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
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Tithe6ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(1) {}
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
                "ountry], [ContactPhone], [ContactEmail], [RegisteredCode] FROM [Defaults]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE [Defaults] SET [Header1] = @Header1, [Header2] = @Header2, [Header3] = @H"& _ 
                "eader3, [Header4] = @Header4, [Canadian] = @Canadian, [Pledge] = @Pledge, [ActTy"& _ 
                "pes] = @ActTypes, [DonationMsg] = @DonationMsg, [ReceiptMsg] = @ReceiptMsg"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Header1"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Header1"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Header2"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Header2"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Header3"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Header3"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Header4"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Header4"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Canadian"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "Canadian"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Pledge"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "Pledge"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ActTypes"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "ActTypes"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DonationMsg"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "DonationMsg"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@ReceiptMsg"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "ReceiptMsg"
            Me._commandCollection(1).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Tithe6DataSet.DefaultsDataTable) As Integer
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery(ByVal Header1 As String, ByVal Header2 As String, ByVal Header3 As String, ByVal Header4 As String, ByVal Canadian As Boolean, ByVal Pledge As Boolean, ByVal ActTypes As Boolean, ByVal DonationMsg As String, ByVal ReceiptMsg As String) As Integer
            Dim command As Global.System.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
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
            command.Parameters(6).Value = CType(ActTypes,Boolean)
            If (DonationMsg Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DonationMsg")
            Else
                command.Parameters(7).Value = CType(DonationMsg,String)
            End If
            If (ReceiptMsg Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ReceiptMsg")
            Else
                command.Parameters(8).Value = CType(ReceiptMsg,String)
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
    End Class
    
End Namespace
