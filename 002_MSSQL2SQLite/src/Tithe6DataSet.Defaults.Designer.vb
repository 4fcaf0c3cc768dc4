Option Strict Off
Option Explicit On

Partial Public Class Tithe6DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DefaultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefaultsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDefaultsRow( _
                    ByVal DefaultsID As Long,  _
                    ByVal Header1 As String,  _
                    ByVal Header2 As String,  _
                    ByVal Header3 As String,  _
                    ByVal Header4 As String,  _
                    ByVal Canadian As Boolean,  _
                    ByVal Pledge As Boolean,  _
                    ByVal CheckNumbers As Boolean,  _
                    ByVal TithesNotes As Boolean,  _
                    ByVal TitheStats As Boolean,  _
                    ByVal ActTypes As Boolean,  _
                    ByVal MailLists As Boolean,  _
                    ByVal EMail As Boolean,  _
                    ByVal MinAmtForReceipt As Double,  _
                    ByVal LastEnvNum As Long,  _
                    ByVal DonationMsg As String,  _
                    ByVal ReceiptMsg As String,  _
                    ByVal DonationBackColor As Long,  _
                    ByVal NondeductBackColor As Long,  _
                    ByVal PledgeBackColor As Long,  _
                    ByVal FindByZipEnvPh As String,  _
                    ByVal MailList1ToolTip As String,  _
                    ByVal MailList2ToolTip As String,  _
                    ByVal MailList3ToolTip As String,  _
                    ByVal MailList4ToolTip As String,  _
                    ByVal EMailName As String,  _
                    ByVal EMailAddress As String,  _
                    ByVal SmtpServer As String,  _
                    ByVal SmtpUser As String,  _
                    ByVal SmtpPassword As String,  _
                    ByVal SmtpPort As Long,  _
                    ByVal SmtpUseSPA As Boolean,  _
                    ByVal SmtpUseSSL As Boolean,  _
                    ByVal PW1 As String,  _
                    ByVal PW2 As String,  _
                    ByVal RegisterName As String,  _
                    ByVal RegisterAddress As String,  _
                    ByVal RegisterCity As String,  _
                    ByVal RegisterState As String,  _
                    ByVal RegisterZip As String,  _
                    ByVal RegisterCountry As String,  _
                    ByVal RegisterPhone As String,  _
                    ByVal ContactName As String,  _
                    ByVal ContactAddress As String,  _
                    ByVal ContactCity As String,  _
                    ByVal ContactState As String,  _
                    ByVal ContactZip As String,  _
                    ByVal ContactCountry As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal ContactEmail As String,  _
                    ByVal RegisteredCode As String) As DefaultsRow
            Dim rowDefaultsRow As DefaultsRow = CType(Me.NewRow,DefaultsRow)
            Dim columnValuesArray() As Object = New Object() {DefaultsID, Header1, Header2, Header3, Header4, Canadian, Pledge, CheckNumbers, TithesNotes, TitheStats, ActTypes, MailLists, EMail, MinAmtForReceipt, LastEnvNum, DonationMsg, ReceiptMsg, DonationBackColor, NondeductBackColor, PledgeBackColor, FindByZipEnvPh, MailList1ToolTip, MailList2ToolTip, MailList3ToolTip, MailList4ToolTip, EMailName, EMailAddress, SmtpServer, SmtpUser, SmtpPassword, SmtpPort, SmtpUseSPA, SmtpUseSSL, PW1, PW2, RegisterName, RegisterAddress, RegisterCity, RegisterState, RegisterZip, RegisterCountry, RegisterPhone, ContactName, ContactAddress, ContactCity, ContactState, ContactZip, ContactCountry, ContactPhone, ContactEmail, RegisteredCode}
            rowDefaultsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefaultsRow)
            Return rowDefaultsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDefaultsID(ByVal DefaultsID As Long) As DefaultsRow
            Return CType(Me.Rows.Find(New Object() {DefaultsID}),DefaultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DefaultsDataTable = CType(MyBase.Clone,DefaultsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DefaultsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDefaultsID = MyBase.Columns("DefaultsID")
            Me.columnHeader1 = MyBase.Columns("Header1")
            Me.columnHeader2 = MyBase.Columns("Header2")
            Me.columnHeader3 = MyBase.Columns("Header3")
            Me.columnHeader4 = MyBase.Columns("Header4")
            Me.columnCanadian = MyBase.Columns("Canadian")
            Me.columnPledge = MyBase.Columns("Pledge")
            Me.columnCheckNumbers = MyBase.Columns("CheckNumbers")
            Me.columnTithesNotes = MyBase.Columns("TithesNotes")
            Me.columnTitheStats = MyBase.Columns("TitheStats")
            Me.columnActTypes = MyBase.Columns("ActTypes")
            Me.columnMailLists = MyBase.Columns("MailLists")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnMinAmtForReceipt = MyBase.Columns("MinAmtForReceipt")
            Me.columnLastEnvNum = MyBase.Columns("LastEnvNum")
            Me.columnDonationMsg = MyBase.Columns("DonationMsg")
            Me.columnReceiptMsg = MyBase.Columns("ReceiptMsg")
            Me.columnDonationBackColor = MyBase.Columns("DonationBackColor")
            Me.columnNondeductBackColor = MyBase.Columns("NondeductBackColor")
            Me.columnPledgeBackColor = MyBase.Columns("PledgeBackColor")
            Me.columnFindByZipEnvPh = MyBase.Columns("FindByZipEnvPh")
            Me.columnMailList1ToolTip = MyBase.Columns("MailList1ToolTip")
            Me.columnMailList2ToolTip = MyBase.Columns("MailList2ToolTip")
            Me.columnMailList3ToolTip = MyBase.Columns("MailList3ToolTip")
            Me.columnMailList4ToolTip = MyBase.Columns("MailList4ToolTip")
            Me.columnEMailName = MyBase.Columns("EMailName")
            Me.columnEMailAddress = MyBase.Columns("EMailAddress")
            Me.columnSmtpServer = MyBase.Columns("SmtpServer")
            Me.columnSmtpUser = MyBase.Columns("SmtpUser")
            Me.columnSmtpPassword = MyBase.Columns("SmtpPassword")
            Me.columnSmtpPort = MyBase.Columns("SmtpPort")
            Me.columnSmtpUseSPA = MyBase.Columns("SmtpUseSPA")
            Me.columnSmtpUseSSL = MyBase.Columns("SmtpUseSSL")
            Me.columnPW1 = MyBase.Columns("PW1")
            Me.columnPW2 = MyBase.Columns("PW2")
            Me.columnRegisterName = MyBase.Columns("RegisterName")
            Me.columnRegisterAddress = MyBase.Columns("RegisterAddress")
            Me.columnRegisterCity = MyBase.Columns("RegisterCity")
            Me.columnRegisterState = MyBase.Columns("RegisterState")
            Me.columnRegisterZip = MyBase.Columns("RegisterZip")
            Me.columnRegisterCountry = MyBase.Columns("RegisterCountry")
            Me.columnRegisterPhone = MyBase.Columns("RegisterPhone")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnContactAddress = MyBase.Columns("ContactAddress")
            Me.columnContactCity = MyBase.Columns("ContactCity")
            Me.columnContactState = MyBase.Columns("ContactState")
            Me.columnContactZip = MyBase.Columns("ContactZip")
            Me.columnContactCountry = MyBase.Columns("ContactCountry")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnRegisteredCode = MyBase.Columns("RegisteredCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDefaultsID = New Global.System.Data.DataColumn("DefaultsID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultsID)
            Me.columnHeader1 = New Global.System.Data.DataColumn("Header1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeader1)
            Me.columnHeader2 = New Global.System.Data.DataColumn("Header2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeader2)
            Me.columnHeader3 = New Global.System.Data.DataColumn("Header3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeader3)
            Me.columnHeader4 = New Global.System.Data.DataColumn("Header4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeader4)
            Me.columnCanadian = New Global.System.Data.DataColumn("Canadian", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanadian)
            Me.columnPledge = New Global.System.Data.DataColumn("Pledge", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPledge)
            Me.columnCheckNumbers = New Global.System.Data.DataColumn("CheckNumbers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckNumbers)
            Me.columnTithesNotes = New Global.System.Data.DataColumn("TithesNotes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTithesNotes)
            Me.columnTitheStats = New Global.System.Data.DataColumn("TitheStats", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitheStats)
            Me.columnActTypes = New Global.System.Data.DataColumn("ActTypes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActTypes)
            Me.columnMailLists = New Global.System.Data.DataColumn("MailLists", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailLists)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnMinAmtForReceipt = New Global.System.Data.DataColumn("MinAmtForReceipt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAmtForReceipt)
            Me.columnLastEnvNum = New Global.System.Data.DataColumn("LastEnvNum", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastEnvNum)
            Me.columnDonationMsg = New Global.System.Data.DataColumn("DonationMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDonationMsg)
            Me.columnReceiptMsg = New Global.System.Data.DataColumn("ReceiptMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptMsg)
            Me.columnDonationBackColor = New Global.System.Data.DataColumn("DonationBackColor", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDonationBackColor)
            Me.columnNondeductBackColor = New Global.System.Data.DataColumn("NondeductBackColor", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNondeductBackColor)
            Me.columnPledgeBackColor = New Global.System.Data.DataColumn("PledgeBackColor", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPledgeBackColor)
            Me.columnFindByZipEnvPh = New Global.System.Data.DataColumn("FindByZipEnvPh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFindByZipEnvPh)
            Me.columnMailList1ToolTip = New Global.System.Data.DataColumn("MailList1ToolTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailList1ToolTip)
            Me.columnMailList2ToolTip = New Global.System.Data.DataColumn("MailList2ToolTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailList2ToolTip)
            Me.columnMailList3ToolTip = New Global.System.Data.DataColumn("MailList3ToolTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailList3ToolTip)
            Me.columnMailList4ToolTip = New Global.System.Data.DataColumn("MailList4ToolTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailList4ToolTip)
            Me.columnEMailName = New Global.System.Data.DataColumn("EMailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailName)
            Me.columnEMailAddress = New Global.System.Data.DataColumn("EMailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailAddress)
            Me.columnSmtpServer = New Global.System.Data.DataColumn("SmtpServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpServer)
            Me.columnSmtpUser = New Global.System.Data.DataColumn("SmtpUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpUser)
            Me.columnSmtpPassword = New Global.System.Data.DataColumn("SmtpPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpPassword)
            Me.columnSmtpPort = New Global.System.Data.DataColumn("SmtpPort", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpPort)
            Me.columnSmtpUseSPA = New Global.System.Data.DataColumn("SmtpUseSPA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpUseSPA)
            Me.columnSmtpUseSSL = New Global.System.Data.DataColumn("SmtpUseSSL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpUseSSL)
            Me.columnPW1 = New Global.System.Data.DataColumn("PW1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPW1)
            Me.columnPW2 = New Global.System.Data.DataColumn("PW2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPW2)
            Me.columnRegisterName = New Global.System.Data.DataColumn("RegisterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterName)
            Me.columnRegisterAddress = New Global.System.Data.DataColumn("RegisterAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterAddress)
            Me.columnRegisterCity = New Global.System.Data.DataColumn("RegisterCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterCity)
            Me.columnRegisterState = New Global.System.Data.DataColumn("RegisterState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterState)
            Me.columnRegisterZip = New Global.System.Data.DataColumn("RegisterZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterZip)
            Me.columnRegisterCountry = New Global.System.Data.DataColumn("RegisterCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterCountry)
            Me.columnRegisterPhone = New Global.System.Data.DataColumn("RegisterPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisterPhone)
            Me.columnContactName = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactName)
            Me.columnContactAddress = New Global.System.Data.DataColumn("ContactAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactAddress)
            Me.columnContactCity = New Global.System.Data.DataColumn("ContactCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactCity)
            Me.columnContactState = New Global.System.Data.DataColumn("ContactState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactState)
            Me.columnContactZip = New Global.System.Data.DataColumn("ContactZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactZip)
            Me.columnContactCountry = New Global.System.Data.DataColumn("ContactCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactCountry)
            Me.columnContactPhone = New Global.System.Data.DataColumn("ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactPhone)
            Me.columnContactEmail = New Global.System.Data.DataColumn("ContactEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactEmail)
            Me.columnRegisteredCode = New Global.System.Data.DataColumn("RegisteredCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisteredCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDefaultsID}, true))
            Me.columnDefaultsID.AllowDBNull = false
            Me.columnDefaultsID.Unique = true
            Me.columnHeader1.AllowDBNull = false
            Me.columnHeader1.MaxLength = 50
            Me.columnHeader2.AllowDBNull = false
            Me.columnHeader2.MaxLength = 50
            Me.columnHeader3.AllowDBNull = false
            Me.columnHeader3.MaxLength = 50
            Me.columnHeader4.AllowDBNull = false
            Me.columnHeader4.MaxLength = 50
            Me.columnCanadian.AllowDBNull = false
            Me.columnPledge.AllowDBNull = false
            Me.columnCheckNumbers.AllowDBNull = false
            Me.columnTithesNotes.AllowDBNull = false
            Me.columnTitheStats.AllowDBNull = false
            Me.columnActTypes.AllowDBNull = false
            Me.columnMailLists.AllowDBNull = false
            Me.columnEMail.AllowDBNull = false
            Me.columnMinAmtForReceipt.AllowDBNull = false
            Me.columnLastEnvNum.AllowDBNull = false
            Me.columnDonationMsg.AllowDBNull = false
            Me.columnDonationMsg.MaxLength = 2147483647
            Me.columnReceiptMsg.AllowDBNull = false
            Me.columnReceiptMsg.MaxLength = 2147483647
            Me.columnDonationBackColor.AllowDBNull = false
            Me.columnNondeductBackColor.AllowDBNull = false
            Me.columnPledgeBackColor.AllowDBNull = false
            Me.columnFindByZipEnvPh.AllowDBNull = false
            Me.columnFindByZipEnvPh.MaxLength = 50
            Me.columnMailList1ToolTip.AllowDBNull = false
            Me.columnMailList1ToolTip.MaxLength = 50
            Me.columnMailList2ToolTip.AllowDBNull = false
            Me.columnMailList2ToolTip.MaxLength = 50
            Me.columnMailList3ToolTip.AllowDBNull = false
            Me.columnMailList3ToolTip.MaxLength = 50
            Me.columnMailList4ToolTip.AllowDBNull = false
            Me.columnMailList4ToolTip.MaxLength = 50
            Me.columnEMailName.AllowDBNull = false
            Me.columnEMailName.MaxLength = 50
            Me.columnEMailAddress.AllowDBNull = false
            Me.columnEMailAddress.MaxLength = 50
            Me.columnSmtpServer.AllowDBNull = false
            Me.columnSmtpServer.MaxLength = 50
            Me.columnSmtpUser.AllowDBNull = false
            Me.columnSmtpUser.MaxLength = 50
            Me.columnSmtpPassword.AllowDBNull = false
            Me.columnSmtpPassword.MaxLength = 50
            Me.columnSmtpPort.AllowDBNull = false
            Me.columnSmtpUseSPA.AllowDBNull = false
            Me.columnSmtpUseSSL.AllowDBNull = false
            Me.columnPW1.AllowDBNull = false
            Me.columnPW1.MaxLength = 50
            Me.columnPW2.AllowDBNull = false
            Me.columnPW2.MaxLength = 50
            Me.columnRegisterName.AllowDBNull = false
            Me.columnRegisterName.MaxLength = 50
            Me.columnRegisterAddress.AllowDBNull = false
            Me.columnRegisterAddress.MaxLength = 50
            Me.columnRegisterCity.AllowDBNull = false
            Me.columnRegisterCity.MaxLength = 50
            Me.columnRegisterState.AllowDBNull = false
            Me.columnRegisterState.MaxLength = 2
            Me.columnRegisterZip.AllowDBNull = false
            Me.columnRegisterZip.MaxLength = 10
            Me.columnRegisterCountry.AllowDBNull = false
            Me.columnRegisterCountry.MaxLength = 50
            Me.columnRegisterPhone.AllowDBNull = false
            Me.columnRegisterPhone.MaxLength = 50
            Me.columnContactName.AllowDBNull = false
            Me.columnContactName.MaxLength = 50
            Me.columnContactAddress.AllowDBNull = false
            Me.columnContactAddress.MaxLength = 50
            Me.columnContactCity.AllowDBNull = false
            Me.columnContactCity.MaxLength = 50
            Me.columnContactState.AllowDBNull = false
            Me.columnContactState.MaxLength = 2
            Me.columnContactZip.AllowDBNull = false
            Me.columnContactZip.MaxLength = 10
            Me.columnContactCountry.AllowDBNull = false
            Me.columnContactCountry.MaxLength = 50
            Me.columnContactPhone.AllowDBNull = false
            Me.columnContactPhone.MaxLength = 50
            Me.columnContactEmail.AllowDBNull = false
            Me.columnContactEmail.MaxLength = 50
            Me.columnRegisteredCode.AllowDBNull = false
            Me.columnRegisteredCode.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDefaultsRow() As DefaultsRow
            Return CType(Me.NewRow,DefaultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DefaultsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DefaultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DefaultsRowChanged(Me, New DefaultsRowChangeEvent(CType(e.Row,DefaultsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DefaultsRowChanging(Me, New DefaultsRowChangeEvent(CType(e.Row,DefaultsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DefaultsRowDeleted(Me, New DefaultsRowChangeEvent(CType(e.Row,DefaultsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DefaultsRowDeleting(Me, New DefaultsRowChangeEvent(CType(e.Row,DefaultsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDefaultsRow(ByVal row As DefaultsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Tithe6DataSet = New Tithe6DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DefaultsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ReportsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportsRow)
        
        Private columnReportID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnAllowEdit As Global.System.Data.DataColumn
        
        Private columnLayout As Global.System.Data.DataColumn
        
        Private columnReportStream As Global.System.Data.DataColumn
        
        Private columnGridView As Global.System.Data.DataColumn
        
        Private columnOptPledge As Global.System.Data.DataColumn
        
        Private columnOptCanadian As Global.System.Data.DataColumn
        
        Private columnOptActTypes As Global.System.Data.DataColumn
        
        Private columnOptInclude As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Reports"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportsRowChanging As ReportsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportsRowChanged As ReportsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportsRowDeleting As ReportsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportsRowDeleted As ReportsRowChangeEventHandler
        
    End Class
    
End Class
