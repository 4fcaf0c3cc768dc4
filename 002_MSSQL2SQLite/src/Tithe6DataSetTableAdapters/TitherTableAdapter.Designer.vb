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
    Public Class TitherTableAdapter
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
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Tither] WHERE (([TitherID] = @Original_TitherID) AND ([Envelope] = @"& _ 
                "Original_Envelope) AND ([LabelName] = @Original_LabelName) AND ([MiscInfo] = @Or"& _ 
                "iginal_MiscInfo) AND ([Address] = @Original_Address) AND ([City] = @Original_Cit"& _ 
                "y) AND ([State] = @Original_State) AND ([Zip] = @Original_Zip) AND ([Country] = "& _ 
                "@Original_Country) AND ([Phone1] = @Original_Phone1) AND ([Phone2] = @Original_P"& _ 
                "hone2) AND ([Phone1Name] = @Original_Phone1Name) AND ([Phone2Name] = @Original_P"& _ 
                "hone2Name) AND ([Salutation] = @Original_Salutation) AND ([Email] = @Original_Ema"& _ 
                "il) AND ([GiverType] = @Original_GiverType) AND ([SendReportsViaEMail] = @Origina"& _ 
                "l_SendReportsViaEMail) AND ([DontPrintLabel] = @Original_DontPrintLabel) AND ([Do"& _ 
                "ntPrintDonationRpt] = @Original_DontPrintDonationRpt) AND ([MailList1] = @Origina"& _ 
                "l_MailList1) AND ([MailList2] = @Original_MailList2) AND ([MailList3] = @Origina"& _ 
                "l_MailList3) AND ([MailList4] = @Original_MailList4) AND ([TitherNote] = @Origina"& _ 
                "l_TitherNote) AND ([AppendDt] = @Original_AppendDt))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Envelope"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Envelope"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LabelName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "LabelName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MiscInfo"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "MiscInfo"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Address"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Address"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_City"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "City"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_State"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "State"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Zip"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Zip"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Country"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Country"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Phone1"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Phone2"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Phone1Name"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone1Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Phone2Name"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone2Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Salutation"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Salutation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Email"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Email"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_GiverType"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "GiverType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_SendReportsViaEMail"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SendReportsViaEMail"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_DontPrintLabel"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintLabel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_DontPrintDonationRpt"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintDonationRpt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MailList1"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MailList2"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MailList3"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MailList4"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TitherNote"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "TitherNote"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_AppendDt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "AppendDt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Tither] ([TitherID], [Envelope], [LabelName], [MiscInfo], [Address], "& _ 
                "[City], [State], [Zip], [Country], [Phone1], [Phone2], [Phone1Name], [Phone2Name"& _ 
                "], [Salutation], [Email], [GiverType], [SendReportsViaEMail], [DontPrintLabel], ["& _ 
                "DontPrintDonationRpt], [MailList1], [MailList2], [MailList3], [MailList4], [Tith"& _ 
                "erNote], [AppendDt]) VALUES (@TitherID, @Envelope, @LabelName, @MiscInfo, @Addre"& _ 
                "ss, @City, @State, @Zip, @Country, @Phone1, @Phone2, @Phone1Name, @Phone2Name, @"& _ 
                "Salutation, @Email, @GiverType, @SendReportsViaEMail, @DontPrintLabel, @DontPrin"& _ 
                "tDonationRpt, @MailList1, @MailList2, @MailList3, @MailList4, @TitherNote, @Appe"& _ 
                "ndDt)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Envelope"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Envelope"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LabelName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "LabelName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MiscInfo"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "MiscInfo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Address"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Address"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@City"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "City"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@State"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "State"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Zip"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Zip"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Country"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Country"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1Name"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone1Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2Name"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone2Name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Salutation"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Salutation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Email"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Email"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GiverType"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "GiverType"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SendReportsViaEMail"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SendReportsViaEMail"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintLabel"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintLabel"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintDonationRpt"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintDonationRpt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList1"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList2"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList3"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList4"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherNote"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "TitherNote"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AppendDt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "AppendDt"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Tither] SET [TitherID] = @TitherID, [Envelope] = @Envelope, [LabelName] ="& _ 
                " @LabelName, [MiscInfo] = @MiscInfo, [Address] = @Address, [City] = @City, [Stat"& _ 
                "e] = @State, [Zip] = @Zip, [Country] = @Country, [Phone1] = @Phone1, [Phone2] = "& _ 
                "@Phone2, [Phone1Name] = @Phone1Name, [Phone2Name] = @Phone2Name, [Salutation] = "& _ 
                "@Salutation, [Email] = @Email, [GiverType] = @GiverType, [SendReportsViaEMail] ="& _ 
                " @SendReportsViaEMail, [DontPrintLabel] = @DontPrintLabel, [DontPrintDonationRpt"& _ 
                "] = @DontPrintDonationRpt, [MailList1] = @MailList1, [MailList2] = @MailList2, ["& _ 
                "MailList3] = @MailList3, [MailList4] = @MailList4, [TitherNote] = @TitherNote, ["& _ 
                "AppendDt] = @AppendDt WHERE (([TitherID] = @Original_TitherID) AND ([Envelope] = "& _ 
                "@Original_Envelope) AND ([LabelName] = @Original_LabelName) AND ([MiscInfo] = @Or"& _ 
                "iginal_MiscInfo) AND ([Address] = @Original_Address) AND ([City] = @Original_Cit"& _ 
                "y) AND ([State] = @Original_State) AND ([Zip] = @Original_Zip) AND ([Country] = "& _ 
                "@Original_Country) AND ([Phone1] = @Original_Phone1) AND ([Phone2] = @Original_P"& _ 
                "hone2) AND ([Phone1Name] = @Original_Phone1Name) AND ([Phone2Name] = @Original_P"& _ 
                "hone2Name) AND ([Salutation] = @Original_Salutation) AND ([Email] = @Original_Ema"& _ 
                "il) AND ([GiverType] = @Original_GiverType) AND ([SendReportsViaEMail] = @Origina"& _ 
                "l_SendReportsViaEMail) AND ([DontPrintLabel] = @Original_DontPrintLabel) AND ([Do"& _ 
                "ntPrintDonationRpt] = @Original_DontPrintDonationRpt) AND ([MailList1] = @Origina"& _ 
                "l_MailList1) AND ([MailList2] = @Original_MailList2) AND ([MailList3] = @Origina"& _ 
                "l_MailList3) AND ([MailList4] = @Original_MailList4) AND ([TitherNote] = @Origina"& _ 
                "l_TitherNote) AND ([AppendDt] = @Original_AppendDt))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Envelope"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Envelope"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LabelName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "LabelName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MiscInfo"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "MiscInfo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Address"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Address"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@City"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "City"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@State"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "State"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Zip"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Zip"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Country"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Country"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1Name"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone1Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2Name"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone2Name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Salutation"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Salutation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Email"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Email"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GiverType"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "GiverType"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SendReportsViaEMail"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SendReportsViaEMail"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintLabel"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintLabel"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintDonationRpt"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintDonationRpt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList1"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList2"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList3"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList4"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherNote"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "TitherNote"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AppendDt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "AppendDt"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "TitherID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Envelope"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Envelope"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LabelName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "LabelName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MiscInfo"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "MiscInfo"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Address"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Address"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_City"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "City"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_State"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "State"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Zip"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Zip"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Country"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Country"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Phone1"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Phone2"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Phone1Name"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone1Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Phone2Name"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone2Name"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Salutation"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Salutation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_Email"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Email"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_GiverType"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "GiverType"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_SendReportsViaEMail"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SendReportsViaEMail"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_DontPrintLabel"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintLabel"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_DontPrintDonationRpt"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintDonationRpt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MailList1"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MailList2"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MailList3"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_MailList4"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_TitherNote"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "TitherNote"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_AppendDt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "AppendDt"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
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
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [TitherID], [Envelope], [LabelName], [MiscInfo], [Address], [City], [State"& _ 
                "], [Zip], [Country], [Phone1], [Phone2], [Phone1Name], [Phone2Name], [Salutation"& _ 
                "], [Email], [GiverType], [SendReportsViaEMail], [DontPrintLabel], [DontPrintDona"& _ 
                "tionRpt], [MailList1], [MailList2], [MailList3], [MailList4], [TitherNote], [App"& _ 
                "endDt] FROM [Tither]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM [Tither] "
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT [TitherID]  FROM [Tither] WHERE [TitherID] = @TITHERID"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TITHERID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "TitherID"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "INSERT INTO [Tither] ([Envelope], [LabelName], [MiscInfo], [Address], [City], [Sta"& _ 
                "te], [Zip], [Country], [Phone1], [Phone2], [Phone1Name], [Phone2Name], [Salutati"& _ 
                "on], [Email], [GiverType], [SendReportsViaEMail], [DontPrintLabel], [DontPrintDo"& _ 
                "nationRpt], [MailList1], [MailList2], [MailList3], [MailList4], [TitherNote], [A"& _ 
                "ppendDt]) VALUES (@Envelope, @LabelName, @MiscInfo, @Address, @City, @State, @Zip"& _ 
                ", @Country, @Phone1, @Phone2, @Phone1Name, @Phone2Name, @Salutation, @Email, @Giv"& _ 
                "erType, @SendReportsViaEMail, @DontPrintLabel, @DontPrintDonationRpt, @MailList1,"& _ 
                " @MailList2, @MailList3, @MailList4, @TitherNote, @AppendDt);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT last_"& _ 
                "insert_rowid();"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Envelope"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.SourceColumn = "Envelope"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LabelName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "LabelName"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MiscInfo"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "MiscInfo"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Address"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Address"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@City"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "City"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@State"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "State"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Zip"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Zip"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Country"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Country"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone1"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone2"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone1Name"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone1Name"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Phone2Name"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Phone2Name"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Salutation"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Salutation"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Email"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "Email"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GiverType"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "GiverType"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SendReportsViaEMail"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "SendReportsViaEMail"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintLabel"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintLabel"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DontPrintDonationRpt"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "DontPrintDonationRpt"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList1"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList1"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList2"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList2"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList3"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList3"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MailList4"
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.DbType = Global.System.Data.DbType.[Boolean]
            param.SourceColumn = "MailList4"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherNote"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "TitherNote"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@AppendDt"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.SourceColumn = "AppendDt"
            Me._commandCollection(3).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Tithe6DataSet.TitherDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As Tithe6DataSet.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Tithe6DataSet.TitherDataTable = New Tithe6DataSet.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTitherID(ByVal dataTable As Tithe6DataSet.TitherDataTable, ByVal TITHERID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TITHERID,Long)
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
        Public Overloads Overridable Function GetDataByTitherID(ByVal TITHERID As Long) As Tithe6DataSet.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TITHERID,Long)
            Dim dataTable As Tithe6DataSet.TitherDataTable = New Tithe6DataSet.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Tithe6DataSet.TitherDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Tithe6DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Tither")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_TitherID As Long,  _
                    ByVal Original_Envelope As Long,  _
                    ByVal Original_LabelName As String,  _
                    ByVal Original_MiscInfo As String,  _
                    ByVal Original_Address As String,  _
                    ByVal Original_City As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_Zip As String,  _
                    ByVal Original_Country As String,  _
                    ByVal Original_Phone1 As String,  _
                    ByVal Original_Phone2 As String,  _
                    ByVal Original_Phone1Name As String,  _
                    ByVal Original_Phone2Name As String,  _
                    ByVal Original_Salutation As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_GiverType As String,  _
                    ByVal Original_SendReportsViaEMail As Boolean,  _
                    ByVal Original_DontPrintLabel As Boolean,  _
                    ByVal Original_DontPrintDonationRpt As Boolean,  _
                    ByVal Original_MailList1 As Boolean,  _
                    ByVal Original_MailList2 As Boolean,  _
                    ByVal Original_MailList3 As Boolean,  _
                    ByVal Original_MailList4 As Boolean,  _
                    ByVal Original_TitherNote As String,  _
                    ByVal Original_AppendDt As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_TitherID,Long)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Envelope,Long)
            If (Original_LabelName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LabelName")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_LabelName,String)
            End If
            If (Original_MiscInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MiscInfo")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_MiscInfo,String)
            End If
            If (Original_Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Address")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Address,String)
            End If
            If (Original_City Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_City")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_City,String)
            End If
            If (Original_State Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_State")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_State,String)
            End If
            If (Original_Zip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Zip")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Zip,String)
            End If
            If (Original_Country Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Country")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Country,String)
            End If
            If (Original_Phone1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Phone1")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Phone1,String)
            End If
            If (Original_Phone2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Phone2")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Phone2,String)
            End If
            If (Original_Phone1Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Phone1Name")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Phone1Name,String)
            End If
            If (Original_Phone2Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Phone2Name")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Phone2Name,String)
            End If
            If (Original_Salutation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Salutation")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Salutation,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Email,String)
            End If
            If (Original_GiverType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GiverType")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_GiverType,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_SendReportsViaEMail,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_DontPrintLabel,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_DontPrintDonationRpt,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_MailList1,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_MailList2,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_MailList3,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_MailList4,Boolean)
            If (Original_TitherNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TitherNote")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_TitherNote,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_AppendDt,Date)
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
        Public Overloads Overridable Function Insert( _
                    ByVal TitherID As Long,  _
                    ByVal Envelope As Long,  _
                    ByVal LabelName As String,  _
                    ByVal MiscInfo As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal Phone1 As String,  _
                    ByVal Phone2 As String,  _
                    ByVal Phone1Name As String,  _
                    ByVal Phone2Name As String,  _
                    ByVal Salutation As String,  _
                    ByVal Email As String,  _
                    ByVal GiverType As String,  _
                    ByVal SendReportsViaEMail As Boolean,  _
                    ByVal DontPrintLabel As Boolean,  _
                    ByVal DontPrintDonationRpt As Boolean,  _
                    ByVal MailList1 As Boolean,  _
                    ByVal MailList2 As Boolean,  _
                    ByVal MailList3 As Boolean,  _
                    ByVal MailList4 As Boolean,  _
                    ByVal TitherNote As String,  _
                    ByVal AppendDt As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(TitherID,Long)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Envelope,Long)
            If (LabelName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LabelName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(LabelName,String)
            End If
            If (MiscInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MiscInfo")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MiscInfo,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Address,String)
            End If
            If (City Is Nothing) Then
                Throw New Global.System.ArgumentNullException("City")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Throw New Global.System.ArgumentNullException("State")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(State,String)
            End If
            If (Zip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Zip")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Zip,String)
            End If
            If (Country Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Country")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Country,String)
            End If
            If (Phone1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone1")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Phone1,String)
            End If
            If (Phone2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone2")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Phone2,String)
            End If
            If (Phone1Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone1Name")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Phone1Name,String)
            End If
            If (Phone2Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone2Name")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Phone2Name,String)
            End If
            If (Salutation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Salutation")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Salutation,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Email,String)
            End If
            If (GiverType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GiverType")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(GiverType,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(SendReportsViaEMail,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(DontPrintLabel,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(DontPrintDonationRpt,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(MailList1,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(MailList2,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(MailList3,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(MailList4,Boolean)
            If (TitherNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TitherNote")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(TitherNote,String)
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(AppendDt,Date)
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
        Public Overloads Overridable Function Update( _
                    ByVal TitherID As Long,  _
                    ByVal Envelope As Long,  _
                    ByVal LabelName As String,  _
                    ByVal MiscInfo As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal Phone1 As String,  _
                    ByVal Phone2 As String,  _
                    ByVal Phone1Name As String,  _
                    ByVal Phone2Name As String,  _
                    ByVal Salutation As String,  _
                    ByVal Email As String,  _
                    ByVal GiverType As String,  _
                    ByVal SendReportsViaEMail As Boolean,  _
                    ByVal DontPrintLabel As Boolean,  _
                    ByVal DontPrintDonationRpt As Boolean,  _
                    ByVal MailList1 As Boolean,  _
                    ByVal MailList2 As Boolean,  _
                    ByVal MailList3 As Boolean,  _
                    ByVal MailList4 As Boolean,  _
                    ByVal TitherNote As String,  _
                    ByVal AppendDt As Date,  _
                    ByVal Original_TitherID As Long,  _
                    ByVal Original_Envelope As Long,  _
                    ByVal Original_LabelName As String,  _
                    ByVal Original_MiscInfo As String,  _
                    ByVal Original_Address As String,  _
                    ByVal Original_City As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_Zip As String,  _
                    ByVal Original_Country As String,  _
                    ByVal Original_Phone1 As String,  _
                    ByVal Original_Phone2 As String,  _
                    ByVal Original_Phone1Name As String,  _
                    ByVal Original_Phone2Name As String,  _
                    ByVal Original_Salutation As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_GiverType As String,  _
                    ByVal Original_SendReportsViaEMail As Boolean,  _
                    ByVal Original_DontPrintLabel As Boolean,  _
                    ByVal Original_DontPrintDonationRpt As Boolean,  _
                    ByVal Original_MailList1 As Boolean,  _
                    ByVal Original_MailList2 As Boolean,  _
                    ByVal Original_MailList3 As Boolean,  _
                    ByVal Original_MailList4 As Boolean,  _
                    ByVal Original_TitherNote As String,  _
                    ByVal Original_AppendDt As Date) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(TitherID,Long)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Envelope,Long)
            If (LabelName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LabelName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LabelName,String)
            End If
            If (MiscInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MiscInfo")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MiscInfo,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Address,String)
            End If
            If (City Is Nothing) Then
                Throw New Global.System.ArgumentNullException("City")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Throw New Global.System.ArgumentNullException("State")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(State,String)
            End If
            If (Zip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Zip")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Zip,String)
            End If
            If (Country Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Country")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Country,String)
            End If
            If (Phone1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone1")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Phone1,String)
            End If
            If (Phone2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone2")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Phone2,String)
            End If
            If (Phone1Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone1Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Phone1Name,String)
            End If
            If (Phone2Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Phone2Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Phone2Name,String)
            End If
            If (Salutation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Salutation")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Salutation,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Email,String)
            End If
            If (GiverType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GiverType")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(GiverType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SendReportsViaEMail,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DontPrintLabel,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DontPrintDonationRpt,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(MailList1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(MailList2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(MailList3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(MailList4,Boolean)
            If (TitherNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TitherNote")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(TitherNote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(AppendDt,Date)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_TitherID,Long)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Envelope,Long)
            If (Original_LabelName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LabelName")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_LabelName,String)
            End If
            If (Original_MiscInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MiscInfo")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_MiscInfo,String)
            End If
            If (Original_Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Address")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Address,String)
            End If
            If (Original_City Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_City")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_City,String)
            End If
            If (Original_State Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_State")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_State,String)
            End If
            If (Original_Zip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Zip")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Zip,String)
            End If
            If (Original_Country Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Country")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Country,String)
            End If
            If (Original_Phone1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Phone1")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Phone1,String)
            End If
            If (Original_Phone2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Phone2")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Phone2,String)
            End If
            If (Original_Phone1Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Phone1Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Phone1Name,String)
            End If
            If (Original_Phone2Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Phone2Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Phone2Name,String)
            End If
            If (Original_Salutation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Salutation")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Salutation,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Email,String)
            End If
            If (Original_GiverType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GiverType")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_GiverType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_SendReportsViaEMail,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_DontPrintLabel,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_DontPrintDonationRpt,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_MailList1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_MailList2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_MailList3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_MailList4,Boolean)
            If (Original_TitherNote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TitherNote")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_TitherNote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_AppendDt,Date)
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
        Public Overloads Overridable Function Update( _
                    ByVal Envelope As Long,  _
                    ByVal LabelName As String,  _
                    ByVal MiscInfo As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal Phone1 As String,  _
                    ByVal Phone2 As String,  _
                    ByVal Phone1Name As String,  _
                    ByVal Phone2Name As String,  _
                    ByVal Salutation As String,  _
                    ByVal Email As String,  _
                    ByVal GiverType As String,  _
                    ByVal SendReportsViaEMail As Boolean,  _
                    ByVal DontPrintLabel As Boolean,  _
                    ByVal DontPrintDonationRpt As Boolean,  _
                    ByVal MailList1 As Boolean,  _
                    ByVal MailList2 As Boolean,  _
                    ByVal MailList3 As Boolean,  _
                    ByVal MailList4 As Boolean,  _
                    ByVal TitherNote As String,  _
                    ByVal AppendDt As Date,  _
                    ByVal Original_TitherID As Long,  _
                    ByVal Original_Envelope As Long,  _
                    ByVal Original_LabelName As String,  _
                    ByVal Original_MiscInfo As String,  _
                    ByVal Original_Address As String,  _
                    ByVal Original_City As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_Zip As String,  _
                    ByVal Original_Country As String,  _
                    ByVal Original_Phone1 As String,  _
                    ByVal Original_Phone2 As String,  _
                    ByVal Original_Phone1Name As String,  _
                    ByVal Original_Phone2Name As String,  _
                    ByVal Original_Salutation As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_GiverType As String,  _
                    ByVal Original_SendReportsViaEMail As Boolean,  _
                    ByVal Original_DontPrintLabel As Boolean,  _
                    ByVal Original_DontPrintDonationRpt As Boolean,  _
                    ByVal Original_MailList1 As Boolean,  _
                    ByVal Original_MailList2 As Boolean,  _
                    ByVal Original_MailList3 As Boolean,  _
                    ByVal Original_MailList4 As Boolean,  _
                    ByVal Original_TitherNote As String,  _
                    ByVal Original_AppendDt As Date) As Integer
            Return Me.Update(Original_TitherID, Envelope, LabelName, MiscInfo, Address, City, State, Zip, Country, Phone1, Phone2, Phone1Name, Phone2Name, Salutation, Email, GiverType, SendReportsViaEMail, DontPrintLabel, DontPrintDonationRpt, MailList1, MailList2, MailList3, MailList4, TitherNote, AppendDt, Original_TitherID, Original_Envelope, Original_LabelName, Original_MiscInfo, Original_Address, Original_City, Original_State, Original_Zip, Original_Country, Original_Phone1, Original_Phone2, Original_Phone1Name, Original_Phone2Name, Original_Salutation, Original_Email, Original_GiverType, Original_SendReportsViaEMail, Original_DontPrintLabel, Original_DontPrintDonationRpt, Original_MailList1, Original_MailList2, Original_MailList3, Original_MailList4, Original_TitherNote, Original_AppendDt)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertQuery( _
                    ByVal Envelope As Long,  _
                    ByVal LabelName As String,  _
                    ByVal MiscInfo As String,  _
                    ByVal Address As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal Phone1 As String,  _
                    ByVal Phone2 As String,  _
                    ByVal Phone1Name As String,  _
                    ByVal Phone2Name As String,  _
                    ByVal Salutation As String,  _
                    ByVal Email As String,  _
                    ByVal GiverType As String,  _
                    ByVal SendReportsViaEMail As Boolean,  _
                    ByVal DontPrintLabel As Boolean,  _
                    ByVal DontPrintDonationRpt As Boolean,  _
                    ByVal MailList1 As Boolean,  _
                    ByVal MailList2 As Boolean,  _
                    ByVal MailList3 As Boolean,  _
                    ByVal MailList4 As Boolean,  _
                    ByVal TitherNote As String,  _
                    ByVal AppendDt As Date) As Object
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
    End Class
    
End Namespace
