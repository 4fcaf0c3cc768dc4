Namespace DataSetQueryDonationsSQLiteTableAdapters
    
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
            tableMapping.ColumnMappings.Add("TitheAmt", "TitheAmt")
            tableMapping.ColumnMappings.Add("PledgeAmt", "PledgeAmt")
            tableMapping.ColumnMappings.Add("TheDate", "TheDate")
            tableMapping.ColumnMappings.Add("CheckNum", "CheckNum")
            tableMapping.ColumnMappings.Add("TithesNote", "TithesNote")
            tableMapping.ColumnMappings.Add("AccountName", "AccountName")
            tableMapping.ColumnMappings.Add("AccountType", "AccountType")
            tableMapping.ColumnMappings.Add("AccountNote", "AccountNote")
            tableMapping.ColumnMappings.Add("AccountNum", "AccountNum")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TitheConnectionStringSQLite
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(12) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Tither.LabelName, Tither.Envelope, Tither.MiscInfo, Tither.Address, T"& _ 
                "ither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, Tither.Phon"& _ 
                "e2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.Phone1Name, Tither.Phone2Name, Tither.Salutation, Tith"& _ 
                "er.Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel, "& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.DontPrintDonationRpt, Tither.MailList1, Tither.MailLi"& _ 
                "st2, Tither.MailList3, Tither.MailList4, Tither.TitherNote,Tither.AppendDt, Tith"& _ 
                "es_1.TitheAmt, Tithes_1.PledgeAmt,Tithes_1.NonDeductAmt,Tither.TitherID, Tithes_"& _ 
                "1.TheDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tithes_1.CheckNum, Tithes_1.TithesNote, Accounts.AccountName"& _ 
                ", Accounts.AccountType, Accounts.AccountNote, Accounts.AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            Tither INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tithes AS Tithes_1 ON "& _ 
                "Tither.TitherID = Tithes_1.TitherID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Accounts O"& _ 
                "N Tithes_1.AccountNum = Accounts.AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Tithes_1.T"& _ 
                "heDate BETWEEN @StartDate AND @EndDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Tither.LabelName;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(0).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(0).Parameters.Add(param)
            Me._commandCollection(1) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        Tither.Envelope, Tither.LabelName, Tither.MiscInfo, Tither.Address"& _ 
                ", Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, Tither.P"& _ 
                "hone2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.Phone1Name, Tither.Phone2Name, Tither.Salutation, Tither."& _ 
                "Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                       Tither.DontPrintDonationRpt, Tither.MailList1, Tither.Mai"& _ 
                "lList2, Tither.MailList3, Tither.MailList4, Tither.TitherNote, Tither.AppendDt, "& _ 
                "SUM(Tithes.TitheAmt) AS TitheAmtTot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SUM(Tithes.PledgeAmt) AS PledgeAmtTot,SUM("& _ 
                "Tithes.NonDeductAmt) AS NonDeductAmtTot,(CASE WHEN SUM(coalesce(Tithes.PledgeAmt"& _ 
                ", 0.0) - (coalesce(Tithes.TitheAmt, 0.0)+coalesce(Tithes.NonDeductAmt, 0.0))) > "& _ 
                "0.0 THEN SUM(coalesce(Tithes.PledgeAmt, 0.0) - (coalesce(Tithes.TitheAmt, 0.0)+coalesce(Tithes.NonDeductAmt, 0.0))) E"& _ 
                "LSE 0.0 END) AS PledgeTitheBal, Accounts.AccountNum,Accounts.AccountName, Accoun"& _ 
                "ts.AccountType, Accounts.AccountNote"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Tither LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "        Tithes ON Tither.TitherID = Tithes.TitherID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         " & _ 
                "Accounts ON Tithes.AccountNum = Accounts.AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Tithes.TheDat"& _ 
                "e BETWEEN @StartDate AND @EndDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Tither.Envelope, Tither.LabelN"& _ 
                "ame, Tither.MiscInfo, Tither.Address, Tither.City, Tither.State, Tither.Zip, Tit"& _ 
                "her.Country, Tither.Phone1, Tither.Phone2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.Phone1Name,"& _ 
                " Tither.Phone2Name, Tither.Salutation, Tither.Email, Tither.GiverType, Tither.Se"& _ 
                "ndReportsViaEMail, Tither.DontPrintLabel, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.DontPrintDo"& _ 
                "nationRpt, Tither.MailList1, Tither.MailList2, Tither.MailList3, Tither.MailList"& _ 
                "4, Tither.TitherNote, Accounts.AccountNum, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     Accounts.AccountName, Accounts.AccountType, Accounts.AccountNote"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Tither.LabelName, A"& _ 
                "ccounts.AccountNum"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(1).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(1).Parameters.Add(param)
            Me._commandCollection(2) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        Tither.LabelName, Tither.Envelope, Tither.MiscInfo, Tither.Addres"& _ 
                "s, Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, Tither."& _ 
                "Phone2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.Phone1Name, Tither.Phone2Name, Tither.Salutation, Tither"& _ 
                ".Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  Tither.DontPrintDonationRpt, Tither.MailList1, Tither.MailL"& _ 
                "ist2, Tither.MailList3, Tither.MailList4, Tither.TitherNote,Tither.AppendDt, Tit"& _ 
                "hes.TitheAmt,Tithes.NonDeductAmt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (CASE WHEN Tithes.CheckNum = 'Cash' TH"& _ 
                "EN (Tithes.TitheAmt + Tithes.NonDeductAmt) ELSE 0.00 END) AS CashAmt, Tithes.Ple"& _ 
                "dgeAmt, Tither.TitherID, Tithes.TheDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tithes.CheckNum, Tithes.T"& _ 
                "ithesNote, Accounts.AccountName, Accounts.AccountType, Accounts.AccountNote, Acc"& _ 
                "ounts.AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Tither INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tithes ON Tither.Tit"& _ 
                "herID = Tithes.TitherID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Accounts ON Tithes.AccountN"& _ 
                "um = Accounts.AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Tithes.TheDate BETWEEN @StartDate "& _ 
                "AND @EndDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Accounts.AccountNum, Tithes.TheDate, Tither.LabelN"& _ 
                "ame"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     SUM(Tithes.TitheAmt) AS TitheAmtTot,SUM(Tithes.NonDeductAmt) AS Non"& _ 
                "DeductAmtTot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           (CASE WHEN Tithes.CheckNum = 'Cash' THEN (SUM(coalesce(Tit"& _ 
                "hes.TitheAmt, 0.0)) + SUM(coalesce(Tithes.NonDeductAmt, 0.0))) ELSE 0.00 END) AS "& _ 
                "CashAmtTot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           (SUM(Tithes.TitheAmt) + SUM(Tithes.NonDeductAmt)) - (CASE WHEN"& _ 
                " Tithes.CheckNum = 'Cash' THEN (SUM(coalesce(Tithes.TitheAmt, 0.0)) + SUM(coales"& _ 
                "ce(Tithes.NonDeductAmt, 0.0))) ELSE 0.00 END) AS CheckAmtTot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tith"& _ 
                "er.TitherID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.Envelope, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tith"& _ 
                "er.LabelName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.Address, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.City"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.State, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.MiscInfo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Ti"& _ 
                "ther.Zip, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.Country, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.GiverT"& _ 
                "ype, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tithes.CheckNum, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tithes.TithesNote,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tithes.TheDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Tithes INNER JOIN Tither ON Tithes.Ti"& _ 
                "therID = Tither.TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Tithes.TheDate BETWEEN @StartDate AND @EndDat"& _ 
                "e)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Tither.TitherID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Tithes.CheckNum, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "      Tither.Envelope, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Tither.LabelName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Tither.Address,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Tither.City, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Tither.State, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Tithe"& _ 
                "r.MiscInfo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Tither.Zip,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Tither.Country, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Ti"& _ 
                "ther.GiverType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Tithes.TithesNote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         Tithes."& _ 
                "TheDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Tither.TitherID, Tithes.CheckNum"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(3).Parameters.Add(param)
            Me._commandCollection(4) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT (CASE WHEN Tithes.CheckNum = 'Cash' THEN ((coalesce(Tithes.TitheAmt"& _ 
                ", 0.0)) + (coalesce(Tithes.NonDeductAmt, 0.0))) ELSE 0.00 END) AS CashAmtTot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           ((Tithes"& _ 
                ".TitheAmt) + (Tithes.NonDeductAmt)) - (CASE WHEN Tithes.CheckNum = 'Cash' THEN (("& _ 
                "coalesce(Tithes.TitheAmt, 0.0)) + (coalesce(Tithes.NonDeductAmt, 0.0))) ELSE 0.0"& _ 
                "0 END) AS CheckAmtTot,  coalesce(Tithes.TitheAmt, 0.0) as TitheAmtTot,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"coalesce(Tit"& _ 
                "hes.NonDeductAmt, 0.0) as NonDeductAmtTot,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.TitherID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Ti"& _ 
                "ther.Envelope, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.LabelName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Ti"& _ 
                "ther.Address, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.City, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.State"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.MiscInfo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.Zip, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither"& _ 
                ".Country, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tither.GiverType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tithes.CheckNum, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "           Tithes.TithesNote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           Tithes.TheDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Tithes INNER JOIN "& _ 
                "Tither ON Tithes.TitherID = Tither.TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Tithes.TheDate BETWEEN @StartDate AND"& _ 
                " @EndDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT        Tither.LabelName, Tither.Envelope, Tither.MiscInfo, Tither.Address, Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, Tither.Phone2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.Phone1Name, Tither.Phone2Name, Tither.Salutation, Tither.Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.DontPrintDonationRpt, Tither.MailList1, Tither.MailList2, Tither.MailList3, Tither.MailList4, Tither.TitherNote, Tither.AppendDt, Tithes_1.TitheAmt, Tithes_1.PledgeAmt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.TitherID, Tithes_1.TheDate, Tithes_1.CheckNum, Tithes_1.TithesNote, Accounts.AccountName, Accounts.AccountType, Accounts.AccountNote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Accounts.AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Tither INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tithes AS Tithes_1 ON Tither.TitherID = Tithes_1.TitherID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Accounts ON Tithes_1.AccountNum = Accounts.AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (Tither.TitherID IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT       TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               GROUP BY TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               HAVING         (SUM(TitheAmt) > @MinAmt)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               ORDER BY TitherID)) AND (Tithes_1.TheDate BETWEEN @StartDate AND @EndDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY Tither.LabelName"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@MinAmt"
            param.DbType = Global.System.Data.DbType.Currency
            param.DbType = Global.System.Data.DbType.Currency
            Me._commandCollection(5).Parameters.Add(param)
            Me._commandCollection(6) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT        Tither.LabelName, Tither.Envelope, Tither.MiscInfo, Tither.Address, Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, Tither.Phone2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.Phone1Name, Tither.Phone2Name, Tither.Salutation, Tither.Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.DontPrintDonationRpt, Tither.MailList1, Tither.MailList2, Tither.MailList3, Tither.MailList4, Tither.TitherNote, Tither.AppendDt,Tithes_1.TitheAmt, Tithes_1.PledgeAmt, Tithes_1.NonDeductAmt, Tither.TitherID, Tithes_1.TheDate, Tithes_1.CheckNum, Tithes_1.TithesNote, Accounts.AccountName, Accounts.AccountType, Accounts.AccountNote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Accounts.AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Tither INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tithes Tithes_1 ON Tither.TitherID = @TitherID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Accounts ON Tithes_1.AccountNum = Accounts.AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (Tithes_1.TheDate BETWEEN @StartDate AND @EndDate) AND (Tithes_1.TitherID = @TitherID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY Tither.LabelName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@TitherID"
            param.DbType = Global.System.Data.DbType.Int64
            param.DbType = Global.System.Data.DbType.Int64
            param.Size = 8
            param.SourceColumn = "TitherID"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(6).Parameters.Add(param)
            Me._commandCollection(7) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT        LabelName, Envelope, MiscInfo, Address, City, State, Zip, Countr"& _ 
                "y, Phone1, Phone2, Phone1Name, Phone2Name, Salutation, Email, GiverType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                    SendReportsViaEMail, DontPrintLabel, DontPrintDonationRpt, "& _ 
                "MailList1, MailList2, MailList3, MailList4, TitherNote, TitherID, AppendDt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"F"& _ 
                "ROM            Tither"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY LabelName"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT Tither.TitherID, Tither.Envelope, Tither.LabelName, Tither.MiscInfo"& _ 
                ", Tither.Address, Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither."& _ 
                "Phone1,Tither.Phone2, Tither.Phone1Name, Tither.Phone2Name, Tither.Salutation, Ti"& _ 
                "ther.Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel,"& _ 
                " Tither.DontPrintDonationRpt, Tither.AppendDt, Tither.MailList1, Tither.MailList2"& _ 
                ", Tither.MailList3, Tither.MailList4, Tither.TitherNote, Tither.AppendDt,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "       SUM(coalesce(Tithes.PledgeAmt, 0.0)) AS PledgeAmtTot, SUM(coalesce(Tithes."& _ 
                "TitheAmt, 0.0)) AS TitheAmtTot, SUM(coalesce(Tithes.NonDeductAmt, 0.0)) AS NonDe"& _ 
                "ductAmtTot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "       COUNT(CASE WHEN Tithes.TitheAmt > 0.0 THEN Tithes.TitheAmt ELSE NULL END) "& _ 
                "AS TitheAmtCnt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "       COUNT(CASE WHEN Tithes.NonDeductAmt > 0.0 THEN Tithes.NonDeductAmt ELSE NUL"& _ 
                "L END) AS NonDeductAmtCnt,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "       COUNT(CASE WHEN Tithes.PledgeAmt > 0.0 THEN Tithes.PledgeAmt ELSE NULL END)"& _ 
                " AS PledgeAmtCnt,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "            (SELECT        TheDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "               FROM            Tithes AS Tithes_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               WHERE        (Tith"& _ 
                "er.TitherID = TitherID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               ORDER BY TheDate LIMIT 1)  AS FirstEntry,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "            (SELECT        TheDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "               FROM            Tithes AS Tithes_2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "               WHERE        (Tither.TitherID = TitherID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "               ORDER BY TheDate DESC LIMIT 1)  AS LastEntry"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Tither LEFT OUTER JOIN Tithes ON Tithe"& _ 
                "r.TitherID = Tithes.TitherID AND Tithes.TheDate BETWEEN @StartDate AND @EndDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GR"& _ 
                "OUP BY Tither.TitherID, Tither.Envelope, Tither.LabelName, Tither.MiscInfo, Tithe"& _ 
                "r.Address, Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1,"& _ 
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.Phone2, Tither.Phone1Name, Tither.Phone2Name, Tither.Salutat"& _ 
                "ion, Tither.Email, Tither.GiverType, Tither.TitherNote, Tither.SendReportsViaEMa"& _ 
                "il, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.DontPrintLabel, Tither.DontPrintDonationRpt, Tither."& _ 
                "AppendDt, Tither.MailList1, Tither.MailList2, Tither.MailList3, Tither.MailList4"& _ 
                ", Tithes.TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Tither.LabelName, Tither.TitherID, (TitheAmtTot+Non"& _ 
                "DeductAmtTot) DESC"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(8).Parameters.Add(param)
            Me._commandCollection(9) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT        Accounts.AccountID, Accounts.AccountNum, Accounts.AccountName,"& _ 
                " Accounts.AccountType, Accounts.AccountNote, Tither.TitherID, Tither.Envelope, "& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.LabelName, Tither.MiscInfo, Tither.Address, "& _ 
                "Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, Tither.Pho"& _ 
                "ne2, Tither.Phone1Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.Phone2Name, Tither.Salutation, Tither"& _ 
                ".Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel, Tith"& _ 
                "er.DontPrintDonationRpt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.MailList1, Tither.MailList2"& _ 
                ", Tither.MailList3, Tither.MailList4, Tither.TitherNote, Tither.AppendDt, SUM(co"& _ 
                "alesce(Tithes.PledgeAmt, 0.0)) AS PledgeAmtTot, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      SUM(coalesce(Tithes.TitheAmt, 0.0)) AS TitheAmtTot, SUM(coalesce(Tithes.NonDe"& _ 
                "ductAmt, 0.0)) AS NonDeductAmtTot, (CASE WHEN SUM(coalesce(Tithes.PledgeAmt, 0.0"& _ 
                ") - (coalesce(Tithes.TitheAmt, 0.0) + coalesce(Tithes.NonDeductAmt, 0.0))) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                " & _ 
                "         > 0.0 THEN SUM(coalesce(Tithes.PledgeAmt, 0.0) - (coalesce(Tithes.TitheAmt,"& _ 
                " 0.0) + coalesce(Tithes.NonDeductAmt, 0.0))) ELSE 0.0 END) AS PledgeTitheBal"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            Accounts INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tithes ON Accounts.Acco"& _ 
                "untNum = Tithes.AccountNum INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither ON Tithes.Tit"& _ 
                "herID = Tither.TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Tithes.TheDate BETWEEN @StartDate AN"& _ 
                "D @EndDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Accounts.AccountID, Accounts.AccountNum, Account"& _ 
                "s.AccountName, Accounts.AccountType, Accounts.AccountNote, Tither.TitherID, Tith"& _ 
                "er.Envelope, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.LabelName, Tither.MiscInfo, Tither.Address, T"& _ 
                "ither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, Tither.Phon"& _ 
                "e2, Tither.Phone1Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.Phone2Name, Tither.Salutation, Tit"& _ 
                "her.Email, Tither.GiverType, Tither.TitherNote, Tither.SendReportsViaEMail, Tith"& _ 
                "er.DontPrintLabel, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.DontPrintDonationRpt, Tither.MailLi"& _ 
                "st1, Tither.MailList2, Tither.MailList3, Tither.MailList4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Accounts.AccountNum, "& _ 
                " (TitheAmtTot+NonDeductAmtTot) DESC, Tither.LabelName, Tither.TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(9).Parameters.Add(param)
            Me._commandCollection(10) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT        Tither.TitherID, Tither.LabelName,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '01') AND (TitherID = Tither.TitherID)) AS Jan,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '02') AND (TitherID = Tither.TitherID)) AS Feb,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT       coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '03') AND (TitherID = Tither.TitherID)) AS Mar,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '04') AND (TitherID = Tither.TitherID)) AS Apr,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_5"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '05') AND (TitherID = Tither.TitherID)) AS May,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_6"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '06') AND (TitherID = Tither.TitherID)) AS Jun,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_7"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '07') AND (TitherID = Tither.TitherID)) AS Jul,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_8"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '08') AND (TitherID = Tither.TitherID)) AS Aug,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_9"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '09') AND (TitherID = Tither.TitherID)) AS Sep,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_10"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '10') AND (TitherID = Tither.TitherID)) AS Oct,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_11"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '11') AND (TitherID = Tither.TitherID)) AS Nov,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(TitheAmt), 0.00) +coalesce(SUM(NonDeductAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_12"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '12') AND (TitherID = Tither.TitherID)) AS Dec,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_13"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '01') AND (TitherID = Tither.TitherID)) AS JanPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '02') AND (TitherID = Tither.TitherID)) AS FebPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '03') AND (TitherID = Tither.TitherID)) AS MarPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '04') AND (TitherID = Tither.TitherID)) AS AprPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_5"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '05') AND (TitherID = Tither.TitherID)) AS MayPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_6"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '06') AND (TitherID = Tither.TitherID)) AS JunPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_7"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '07') AND (TitherID = Tither.TitherID)) AS JulPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_8"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '08') AND (TitherID = Tither.TitherID)) AS AugPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_9"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '09') AND (TitherID = Tither.TitherID)) AS SepPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_10"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '10') AND (TitherID = Tither.TitherID)) AS OctPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_11"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '11') AND (TitherID = Tither.TitherID)) AS NovPlg,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                             (SELECT        coalesce(SUM(PledgeAmt), 0.00) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               FROM            Tithes AS Tithes_12"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                               WHERE        (TheDate BETWEEN @StartDate AND @EndDate) AND (strftime(""%m"",TheDate) = '12') AND (TitherID = Tither.TitherID)) AS DecPlg, Tither.Envelope, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.MiscInfo, Tither.Address, Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, Tither.Phone2, Tither.Phone1Name, Tither.Phone2Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.Salutation, Tither.Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel, Tither.DontPrintDonationRpt, Tither.MailList1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.MailList2, Tither.MailList3, Tither.MailList4, Tither.TitherNote,Tither.AppendDt "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Tithes AS Tithes_1 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither ON Tithes_1.TitherID = Tither.TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (Tithes_1.TheDate BETWEEN @StartDate AND @EndDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "GROUP BY Tither.TitherID, Tither.LabelName, Tither.Envelope, Tither.MiscInfo, Tither.Address, Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.Phone2, Tither.Phone1Name, Tither.Phone2Name, Tither.Salutation, Tither.Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.DontPrintDonationRpt, Tither.MailList1, Tither.MailList2, Tither.MailList3, Tither.MailList4, Tither.TitherNote, Tither.AppendDt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY Tither.LabelName, Tither.TitherID;"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(10).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(10).Parameters.Add(param)
            Me._commandCollection(11) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT Tither.TitherID, Tither.Envelope, Tither.LabelName, Tither.MiscInfo, Tither.Address, Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, Tither.Phone2, Tither.Phone1Name, Tither.Phone2Name, Tither.Salutation, Tither.Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel, Tither.DontPrintDonationRpt, Tither.MailList1, Tither.MailList2, Tither.MailList3, Tither.MailList4, Tither.TitherNote, Tither.AppendDt,"& _ 
                "SUM(coalesce(Tithes.PledgeAmt, 0.0)) AS PledgeAmtTot, SUM(coalesce(Tithes.TitheAmt, 0.0)) AS TitheAmtTot, SUM(coalesce(Tithes.NonDeductAmt, 0.0)) AS NonDeductAmtTot,"& _ 
                "(CASE WHEN SUM(coalesce(Tithes.PledgeAmt, 0.0) - (coalesce(Tithes.TitheAmt, 0.0) + coalesce(Tithes.NonDeductAmt, 0.0))) > 0.0 THEN SUM(coalesce(Tithes.PledgeAmt, 0.0) - (coalesce(Tithes.TitheAmt, 0.0)+ coalesce(Tithes.NonDeductAmt, 0.0))) ELSE 0.0 END) AS PledgeTitheBal, "& _ 
                "strftime(""%Y"",TheDate) AS TheYear, strftime(""%m"",TheDate) AS TheMonth"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Tithes INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither ON Tithes.TitherID = Tither.TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (Tithes.TheDate BETWEEN @StartDate AND @EndDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "GROUP BY Tither.TitherID, Tither.Envelope, Tither.LabelName, Tither.MiscInfo, Tither.Address, Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.Phone2, Tither.Phone1Name, Tither.Phone2Name, Tither.Salutation, Tither.Email, Tither.GiverType, Tither.TitherNote, Tither.AppendDt, Tither.SendReportsViaEMail, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Tither.DontPrintLabel, Tither.DontPrintDonationRpt, Tither.MailList1, Tither.MailList2, Tither.MailList3, Tither.MailList4, strftime(""%Y"",TheDate), "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         strftime(""%m"",TheDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY TheYear, TheMonth, Tither.LabelName, Tither.TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(11).Parameters.Add(param)
            Me._commandCollection(12) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT        Accounts.AccountID, Accounts.AccountNum, Accounts.AccountName,"& _ 
                " Accounts.AccountType, Accounts.AccountNote, Tither.TitherID, Tither.Envelope, "& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.LabelName, Tither.MiscInfo, Tither.Address, "& _ 
                "Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1, Tither.Pho"& _ 
                "ne2, Tither.Phone1Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.Phone2Name, Tither.Salutation, Tither"& _ 
                ".Email, Tither.GiverType, Tither.SendReportsViaEMail, Tither.DontPrintLabel, Tith"& _ 
                "er.DontPrintDonationRpt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.MailList1, Tither.MailList2"& _ 
                ", Tither.MailList3, Tither.MailList4, Tither.TitherNote, Tither.AppendDt, (CASE W"& _ 
                "HEN SUM(coalesce(Tithes.PledgeAmt, 0.0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         - (coalesce(Tithes.Tith"& _ 
                "eAmt, 0.0) + coalesce(Tithes.NonDeductAmt, 0.0))) > 0.0 THEN SUM(coalesce(Tithes"& _ 
                ".PledgeAmt, 0.0) - (coalesce(Tithes.TitheAmt, 0.0)+ coalesce(Tithes.NonDeductAmt"& _ 
                ", 0.0))) ELSE 0.0 END) AS PledgeTitheBal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SUM(coalesce"& _ 
                "(Tithes.PledgeAmt, 0.0)) AS PledgeAmtTot, SUM(coalesce(Tithes.TitheAmt, 0.0)) AS"& _ 
                " TitheAmtTot, SUM(coalesce(Tithes.NonDeductAmt, 0.0)) AS NonDeductAmtTot, strfti"& _ 
                "me(""%Y"",TheDate) AS TheYear, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         strftime(""%m"",TheDate) AS TheMonth"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Accounts INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "   Tithes ON Accounts.AccountNum = Tithes.AccountNum INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       " & _ 
                "  Tither ON Tithes.TitherID = Tither.TitherID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Tithes.TheDate BETWEE"& _ 
                "N @StartDate AND @EndDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Accounts.AccountID, Accounts.AccountNu"& _ 
                "m, Accounts.AccountName, Accounts.AccountType, Accounts.AccountNote, Tither.Tith"& _ 
                "erID, Tither.Envelope, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.LabelName, Tither.MiscInfo, Tit"& _ 
                "her.Address, Tither.City, Tither.State, Tither.Zip, Tither.Country, Tither.Phone1"& _ 
                ", Tither.Phone2, Tither.Phone1Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.Phone2Name, Tither.Sa"& _ 
                "lutation, Tither.Email, Tither.GiverType, Tither.TitherNote, Tither.AppendDt,Tith"& _ 
                "er.SendReportsViaEMail, Tither.DontPrintLabel, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tither.DontPrint"& _ 
                "DonationRpt, Tither.MailList1, Tither.MailList2, Tither.MailList3, Tither.MailLis"& _ 
                "t4, strftime(""%Y"",TheDate), strftime(""%m"",TheDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY TheYear, TheMonth, Tither.La"& _ 
                "belName, Tither.TitherID, Accounts.AccountNum"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@StartDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(12).Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@EndDate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.DbType = Global.System.Data.DbType.DateTime
            param.Size = 8
            param.SourceColumn = "TheDate"
            Me._commandCollection(12).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetData(ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAccountTotals(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetDataByAccountTotals(ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByActDetail(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetDataActDetail(ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDeposit(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetDataByDeposit(ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDeposit1(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetDataByDeposit1(ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMinAmt(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date, ByVal MinAMt As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(MinAMt,Decimal)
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
        Public Overloads Overridable Function GetDataByMinAmt(ByVal StartDate As Date, ByVal EndDate As Date, ByVal MinAMt As Decimal) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(MinAMt,Decimal)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTitherID(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal TitherID As Long, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TitherID,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetDataByTitherID(ByVal TitherID As Long, ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(TitherID,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTithersOnly(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable) As Integer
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
        Public Overloads Overridable Function GetDataByTithersOnly() As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTopGivers(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetDataByTopGivers(ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTopGiversOfAccounts(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetDataByTopGiversOfAccounts(ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTotalJanThroughDec(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetDataByTotalJanThroughDec(ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTotalsByMonth(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetDataByTotalsByMonth(ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTotalsByMonthAct(ByVal dataTable As DataSetQueryDonationsSQLite.TitherDataTable, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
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
        Public Overloads Overridable Function GetDataByTotalsByMonthAct(ByVal StartDate As Date, ByVal EndDate As Date) As DataSetQueryDonationsSQLite.TitherDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(EndDate,Date)
            Dim dataTable As DataSetQueryDonationsSQLite.TitherDataTable = New DataSetQueryDonationsSQLite.TitherDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
