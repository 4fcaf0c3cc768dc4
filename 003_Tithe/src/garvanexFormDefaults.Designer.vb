<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormDefaults
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DonationMsgLabel As System.Windows.Forms.Label
        Dim ReceiptMsgLabel As System.Windows.Forms.Label
        Dim Header4Label As System.Windows.Forms.Label
        Dim Header3Label As System.Windows.Forms.Label
        Dim Header2Label As System.Windows.Forms.Label
        Dim Header1Label As System.Windows.Forms.Label
        Dim LastEnvNumLabel As System.Windows.Forms.Label
        Dim TitheStatsLabel As System.Windows.Forms.Label
        Dim PledgeBackColorLabel As System.Windows.Forms.Label
        Dim DonationBackColorLabel As System.Windows.Forms.Label
        Dim FindByZipEnvPhLabel As System.Windows.Forms.Label
        Dim TithesNotesLabel As System.Windows.Forms.Label
        Dim CheckNumbersLabel As System.Windows.Forms.Label
        Dim PledgeLabel As System.Windows.Forms.Label
        Dim MailList1ToolTipLabel As System.Windows.Forms.Label
        Dim MailList2ToolTipLabel As System.Windows.Forms.Label
        Dim MailList3ToolTipLabel As System.Windows.Forms.Label
        Dim MailList4ToolTipLabel As System.Windows.Forms.Label
        Dim LabelEMailName As System.Windows.Forms.Label
        Dim LabelEMailAddress As System.Windows.Forms.Label
        Dim LabelSmtpServer As System.Windows.Forms.Label
        Dim LabelSmtpPort As System.Windows.Forms.Label
        Dim LabelOutgoingEmail As System.Windows.Forms.Label
        Dim LabelSmtpUser As System.Windows.Forms.Label
        Dim LabelSmtpPassword As System.Windows.Forms.Label
        Dim LabelUseSPA As System.Windows.Forms.Label
        Dim LabelUseSSL As System.Windows.Forms.Label
        Dim CanadianLabel As System.Windows.Forms.Label
        Dim NondeductBackColorLabel As System.Windows.Forms.Label
        Dim LabelActTypes As System.Windows.Forms.Label
        Dim LabelMailLists As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormDefaults))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DataNavigatorDefaults = New DevExpress.XtraEditors.DataNavigator()
        Me.DefaultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDefaultsSQLite = New Tithe.DataSetDefaultsSQLite()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.TabPageMessages = New System.Windows.Forms.TabPage()
        Me.ReceiptMsgMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.DonationMsgMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.TabPageGeneral = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Header3TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Header1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Header2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Header4TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TabControlDefaults = New System.Windows.Forms.TabControl()
        Me.TabPageTithes = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDownLastEnvNum = New System.Windows.Forms.NumericUpDown()
        Me.MailListsCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ActTypesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.NondeductBackColorColorEdit = New DevExpress.XtraEditors.ColorEdit()
        Me.CanadianCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.MailList4ToolTipTextBox = New System.Windows.Forms.TextBox()
        Me.MailList3ToolTipTextBox = New System.Windows.Forms.TextBox()
        Me.MailList2ToolTipTextBox = New System.Windows.Forms.TextBox()
        Me.MailList1ToolTipTextBox = New System.Windows.Forms.TextBox()
        Me.TitheStatsCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.PledgeBackColorColorEdit = New DevExpress.XtraEditors.ColorEdit()
        Me.DonationBackColorColorEdit = New DevExpress.XtraEditors.ColorEdit()
        Me.FindByZipEnvPhComboBox = New System.Windows.Forms.ComboBox()
        Me.TithesNotesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckNumbersCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.PledgeCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.TabPageEMail = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckEditUseSSL = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEditUseSPA = New DevExpress.XtraEditors.CheckEdit()
        Me.TextEditSmtpPassword = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditSmtpUser = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditSmtpPort = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditSmtpServer = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditEMailAddress = New DevExpress.XtraEditors.TextEdit()
        Me.TextEditEmailName = New DevExpress.XtraEditors.TextEdit()
        Me.TabPageRegistration = New System.Windows.Forms.TabPage()
        Me.ButtonPrintRegInfo = New System.Windows.Forms.Button()
        Me.ButtonEmailRegistration = New System.Windows.Forms.Button()
        Me.RegisteredCodeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ContactEmailTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ContactPhoneTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ContactCountryTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ContactZipTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ContactStateTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ContactCityTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ContactAddressTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ContactNameTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelContactEmail = New System.Windows.Forms.Label()
        Me.LabelContactPhone = New System.Windows.Forms.Label()
        Me.LabelContactCountry = New System.Windows.Forms.Label()
        Me.LabelContactZip = New System.Windows.Forms.Label()
        Me.LabelContactState = New System.Windows.Forms.Label()
        Me.LabelContactCity = New System.Windows.Forms.Label()
        Me.LabelContactAddress = New System.Windows.Forms.Label()
        Me.LabelContactName = New System.Windows.Forms.Label()
        Me.LabelContactInfo = New System.Windows.Forms.Label()
        Me.PhoneTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CountryTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ZipTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.StateTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CityTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AddressTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RegisterNameTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelCountry = New System.Windows.Forms.Label()
        Me.LabelZip = New System.Windows.Forms.Label()
        Me.LabelState = New System.Windows.Forms.Label()
        Me.LabelCity = New System.Windows.Forms.Label()
        Me.LabelAddress = New System.Windows.Forms.Label()
        Me.LabelRegisterName = New System.Windows.Forms.Label()
        Me.DefaultsTableAdapterSQLite = New Tithe.DataSetDefaultsSQLiteTableAdapters.DefaultsTableAdapter()
        Me.ButtonCopyToClipboard = New System.Windows.Forms.Button()
        DonationMsgLabel = New System.Windows.Forms.Label()
        ReceiptMsgLabel = New System.Windows.Forms.Label()
        Header4Label = New System.Windows.Forms.Label()
        Header3Label = New System.Windows.Forms.Label()
        Header2Label = New System.Windows.Forms.Label()
        Header1Label = New System.Windows.Forms.Label()
        LastEnvNumLabel = New System.Windows.Forms.Label()
        TitheStatsLabel = New System.Windows.Forms.Label()
        PledgeBackColorLabel = New System.Windows.Forms.Label()
        DonationBackColorLabel = New System.Windows.Forms.Label()
        FindByZipEnvPhLabel = New System.Windows.Forms.Label()
        TithesNotesLabel = New System.Windows.Forms.Label()
        CheckNumbersLabel = New System.Windows.Forms.Label()
        PledgeLabel = New System.Windows.Forms.Label()
        MailList1ToolTipLabel = New System.Windows.Forms.Label()
        MailList2ToolTipLabel = New System.Windows.Forms.Label()
        MailList3ToolTipLabel = New System.Windows.Forms.Label()
        MailList4ToolTipLabel = New System.Windows.Forms.Label()
        LabelEMailName = New System.Windows.Forms.Label()
        LabelEMailAddress = New System.Windows.Forms.Label()
        LabelSmtpServer = New System.Windows.Forms.Label()
        LabelSmtpPort = New System.Windows.Forms.Label()
        LabelOutgoingEmail = New System.Windows.Forms.Label()
        LabelSmtpUser = New System.Windows.Forms.Label()
        LabelSmtpPassword = New System.Windows.Forms.Label()
        LabelUseSPA = New System.Windows.Forms.Label()
        LabelUseSSL = New System.Windows.Forms.Label()
        CanadianLabel = New System.Windows.Forms.Label()
        NondeductBackColorLabel = New System.Windows.Forms.Label()
        LabelActTypes = New System.Windows.Forms.Label()
        LabelMailLists = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DefaultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDefaultsSQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMessages.SuspendLayout()
        CType(Me.ReceiptMsgMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonationMsgMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageGeneral.SuspendLayout()
        CType(Me.Header3TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Header1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Header2TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Header4TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlDefaults.SuspendLayout()
        Me.TabPageTithes.SuspendLayout()
        CType(Me.NumericUpDownLastEnvNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailListsCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActTypesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NondeductBackColorColorEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CanadianCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitheStatsCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PledgeBackColorColorEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonationBackColorColorEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TithesNotesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckNumbersCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PledgeCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEMail.SuspendLayout()
        CType(Me.CheckEditUseSSL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditUseSPA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditSmtpPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditSmtpUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditSmtpPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditSmtpServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditEMailAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEditEmailName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRegistration.SuspendLayout()
        CType(Me.RegisteredCodeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactEmailTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactPhoneTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactCountryTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactZipTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactStateTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactCityTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactAddressTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhoneTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZipTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegisterNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DonationMsgLabel
        '
        DonationMsgLabel.AutoSize = True
        DonationMsgLabel.Location = New System.Drawing.Point(13, 15)
        DonationMsgLabel.Name = "DonationMsgLabel"
        DonationMsgLabel.Size = New System.Drawing.Size(76, 13)
        DonationMsgLabel.TabIndex = 0
        DonationMsgLabel.Text = "Donation Msg:"
        '
        'ReceiptMsgLabel
        '
        ReceiptMsgLabel.AutoSize = True
        ReceiptMsgLabel.Location = New System.Drawing.Point(19, 150)
        ReceiptMsgLabel.Name = "ReceiptMsgLabel"
        ReceiptMsgLabel.Size = New System.Drawing.Size(70, 13)
        ReceiptMsgLabel.TabIndex = 2
        ReceiptMsgLabel.Text = "Receipt Msg:"
        '
        'Header4Label
        '
        Header4Label.AutoSize = True
        Header4Label.Location = New System.Drawing.Point(7, 77)
        Header4Label.Name = "Header4Label"
        Header4Label.Size = New System.Drawing.Size(51, 13)
        Header4Label.TabIndex = 9
        Header4Label.Text = "Header4:"
        '
        'Header3Label
        '
        Header3Label.AutoSize = True
        Header3Label.Location = New System.Drawing.Point(6, 55)
        Header3Label.Name = "Header3Label"
        Header3Label.Size = New System.Drawing.Size(51, 13)
        Header3Label.TabIndex = 7
        Header3Label.Text = "Header3:"
        '
        'Header2Label
        '
        Header2Label.AutoSize = True
        Header2Label.Location = New System.Drawing.Point(7, 32)
        Header2Label.Name = "Header2Label"
        Header2Label.Size = New System.Drawing.Size(51, 13)
        Header2Label.TabIndex = 5
        Header2Label.Text = "Header2:"
        '
        'Header1Label
        '
        Header1Label.AutoSize = True
        Header1Label.Location = New System.Drawing.Point(7, 9)
        Header1Label.Name = "Header1Label"
        Header1Label.Size = New System.Drawing.Size(51, 13)
        Header1Label.TabIndex = 3
        Header1Label.Text = "Header1:"
        '
        'LastEnvNumLabel
        '
        LastEnvNumLabel.AutoSize = True
        LastEnvNumLabel.Location = New System.Drawing.Point(334, 236)
        LastEnvNumLabel.Name = "LastEnvNumLabel"
        LastEnvNumLabel.Size = New System.Drawing.Size(77, 13)
        LastEnvNumLabel.TabIndex = 47
        LastEnvNumLabel.Text = "Last Env Num:"
        '
        'TitheStatsLabel
        '
        TitheStatsLabel.AutoSize = True
        TitheStatsLabel.Location = New System.Drawing.Point(8, 73)
        TitheStatsLabel.Name = "TitheStatsLabel"
        TitheStatsLabel.Size = New System.Drawing.Size(61, 13)
        TitheStatsLabel.TabIndex = 38
        TitheStatsLabel.Text = "Tithe Stats:"
        '
        'PledgeBackColorLabel
        '
        PledgeBackColorLabel.AutoSize = True
        PledgeBackColorLabel.Location = New System.Drawing.Point(9, 255)
        PledgeBackColorLabel.Name = "PledgeBackColorLabel"
        PledgeBackColorLabel.Size = New System.Drawing.Size(98, 13)
        PledgeBackColorLabel.TabIndex = 42
        PledgeBackColorLabel.Text = "Pledge Back Color:"
        '
        'DonationBackColorLabel
        '
        DonationBackColorLabel.AutoSize = True
        DonationBackColorLabel.Location = New System.Drawing.Point(9, 206)
        DonationBackColorLabel.Name = "DonationBackColorLabel"
        DonationBackColorLabel.Size = New System.Drawing.Size(108, 13)
        DonationBackColorLabel.TabIndex = 40
        DonationBackColorLabel.Text = "Donation Back Color:"
        '
        'FindByZipEnvPhLabel
        '
        FindByZipEnvPhLabel.AutoSize = True
        FindByZipEnvPhLabel.Location = New System.Drawing.Point(334, 187)
        FindByZipEnvPhLabel.Name = "FindByZipEnvPhLabel"
        FindByZipEnvPhLabel.Size = New System.Drawing.Size(101, 13)
        FindByZipEnvPhLabel.TabIndex = 44
        FindByZipEnvPhLabel.Text = "Find By Zip Env Ph:"
        '
        'TithesNotesLabel
        '
        TithesNotesLabel.AutoSize = True
        TithesNotesLabel.Location = New System.Drawing.Point(8, 54)
        TithesNotesLabel.Name = "TithesNotesLabel"
        TithesNotesLabel.Size = New System.Drawing.Size(98, 13)
        TithesNotesLabel.TabIndex = 35
        TithesNotesLabel.Text = "Enter Tithes Notes:"
        '
        'CheckNumbersLabel
        '
        CheckNumbersLabel.AutoSize = True
        CheckNumbersLabel.Location = New System.Drawing.Point(8, 35)
        CheckNumbersLabel.Name = "CheckNumbersLabel"
        CheckNumbersLabel.Size = New System.Drawing.Size(121, 13)
        CheckNumbersLabel.TabIndex = 33
        CheckNumbersLabel.Text = "Record Check Numbers"
        '
        'PledgeLabel
        '
        PledgeLabel.AutoSize = True
        PledgeLabel.Location = New System.Drawing.Point(8, 15)
        PledgeLabel.Name = "PledgeLabel"
        PledgeLabel.Size = New System.Drawing.Size(124, 13)
        PledgeLabel.TabIndex = 31
        PledgeLabel.Text = "Display Pledge Features:"
        '
        'MailList1ToolTipLabel
        '
        MailList1ToolTipLabel.AutoSize = True
        MailList1ToolTipLabel.Location = New System.Drawing.Point(195, 15)
        MailList1ToolTipLabel.Name = "MailList1ToolTipLabel"
        MailList1ToolTipLabel.Size = New System.Drawing.Size(77, 13)
        MailList1ToolTipLabel.TabIndex = 49
        MailList1ToolTipLabel.Text = "Mail List 1 Title"
        '
        'MailList2ToolTipLabel
        '
        MailList2ToolTipLabel.AutoSize = True
        MailList2ToolTipLabel.Location = New System.Drawing.Point(195, 37)
        MailList2ToolTipLabel.Name = "MailList2ToolTipLabel"
        MailList2ToolTipLabel.Size = New System.Drawing.Size(77, 13)
        MailList2ToolTipLabel.TabIndex = 50
        MailList2ToolTipLabel.Text = "Mail List 2 Title"
        '
        'MailList3ToolTipLabel
        '
        MailList3ToolTipLabel.AutoSize = True
        MailList3ToolTipLabel.Location = New System.Drawing.Point(194, 61)
        MailList3ToolTipLabel.Name = "MailList3ToolTipLabel"
        MailList3ToolTipLabel.Size = New System.Drawing.Size(77, 13)
        MailList3ToolTipLabel.TabIndex = 51
        MailList3ToolTipLabel.Text = "Mail List 3 Title"
        '
        'MailList4ToolTipLabel
        '
        MailList4ToolTipLabel.AutoSize = True
        MailList4ToolTipLabel.Location = New System.Drawing.Point(195, 84)
        MailList4ToolTipLabel.Name = "MailList4ToolTipLabel"
        MailList4ToolTipLabel.Size = New System.Drawing.Size(77, 13)
        MailList4ToolTipLabel.TabIndex = 52
        MailList4ToolTipLabel.Text = "Mail List 4 Title"
        '
        'LabelEMailName
        '
        LabelEMailName.AutoSize = True
        LabelEMailName.Location = New System.Drawing.Point(8, 40)
        LabelEMailName.Name = "LabelEMailName"
        LabelEMailName.Size = New System.Drawing.Size(134, 13)
        LabelEMailName.TabIndex = 6
        LabelEMailName.Text = "EMail Name (John Sample)"
        '
        'LabelEMailAddress
        '
        LabelEMailAddress.AutoSize = True
        LabelEMailAddress.Location = New System.Drawing.Point(8, 66)
        LabelEMailAddress.Name = "LabelEMailAddress"
        LabelEMailAddress.Size = New System.Drawing.Size(182, 13)
        LabelEMailAddress.TabIndex = 8
        LabelEMailAddress.Text = "EMail Address (jsample@myISP.com)"
        '
        'LabelSmtpServer
        '
        LabelSmtpServer.AutoSize = True
        LabelSmtpServer.Location = New System.Drawing.Point(8, 92)
        LabelSmtpServer.Name = "LabelSmtpServer"
        LabelSmtpServer.Size = New System.Drawing.Size(158, 13)
        LabelSmtpServer.TabIndex = 9
        LabelSmtpServer.Text = "SMTP Server (smtp.myISP.com)"
        '
        'LabelSmtpPort
        '
        LabelSmtpPort.AutoSize = True
        LabelSmtpPort.Location = New System.Drawing.Point(8, 118)
        LabelSmtpPort.Name = "LabelSmtpPort"
        LabelSmtpPort.Size = New System.Drawing.Size(160, 13)
        LabelSmtpPort.TabIndex = 11
        LabelSmtpPort.Text = "SMTP Port (Typically 25 or 587) "
        '
        'LabelOutgoingEmail
        '
        LabelOutgoingEmail.AutoSize = True
        LabelOutgoingEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelOutgoingEmail.Location = New System.Drawing.Point(3, 13)
        LabelOutgoingEmail.Name = "LabelOutgoingEmail"
        LabelOutgoingEmail.Size = New System.Drawing.Size(172, 13)
        LabelOutgoingEmail.TabIndex = 13
        LabelOutgoingEmail.Text = "Outgoing EMail Configuration"
        '
        'LabelSmtpUser
        '
        LabelSmtpUser.AutoSize = True
        LabelSmtpUser.Location = New System.Drawing.Point(8, 145)
        LabelSmtpUser.Name = "LabelSmtpUser"
        LabelSmtpUser.Size = New System.Drawing.Size(120, 13)
        LabelSmtpUser.TabIndex = 14
        LabelSmtpUser.Text = "SMTP User ID (jsample)"
        '
        'LabelSmtpPassword
        '
        LabelSmtpPassword.AutoSize = True
        LabelSmtpPassword.Location = New System.Drawing.Point(8, 170)
        LabelSmtpPassword.Name = "LabelSmtpPassword"
        LabelSmtpPassword.Size = New System.Drawing.Size(86, 13)
        LabelSmtpPassword.TabIndex = 16
        LabelSmtpPassword.Text = "SMTP Password"
        '
        'LabelUseSPA
        '
        LabelUseSPA.AutoSize = True
        LabelUseSPA.Location = New System.Drawing.Point(8, 217)
        LabelUseSPA.Name = "LabelUseSPA"
        LabelUseSPA.Size = New System.Drawing.Size(50, 13)
        LabelUseSPA.TabIndex = 18
        LabelUseSPA.Text = "Use SPA"
        LabelUseSPA.Visible = False
        '
        'LabelUseSSL
        '
        LabelUseSSL.AutoSize = True
        LabelUseSSL.Location = New System.Drawing.Point(8, 193)
        LabelUseSSL.Name = "LabelUseSSL"
        LabelUseSSL.Size = New System.Drawing.Size(49, 13)
        LabelUseSSL.TabIndex = 33
        LabelUseSSL.Text = "Use SSL"
        '
        'CanadianLabel
        '
        CanadianLabel.AutoSize = True
        CanadianLabel.Location = New System.Drawing.Point(9, 92)
        CanadianLabel.Name = "CanadianLabel"
        CanadianLabel.Size = New System.Drawing.Size(136, 13)
        CanadianLabel.TabIndex = 39
        CanadianLabel.Text = "Display Canadian Features:"
        '
        'NondeductBackColorLabel
        '
        NondeductBackColorLabel.AutoSize = True
        NondeductBackColorLabel.Location = New System.Drawing.Point(9, 230)
        NondeductBackColorLabel.Name = "NondeductBackColorLabel"
        NondeductBackColorLabel.Size = New System.Drawing.Size(134, 13)
        NondeductBackColorLabel.TabIndex = 54
        NondeductBackColorLabel.Text = "Nondeductible Back Color:"
        '
        'LabelActTypes
        '
        LabelActTypes.AutoSize = True
        LabelActTypes.Location = New System.Drawing.Point(9, 113)
        LabelActTypes.Name = "LabelActTypes"
        LabelActTypes.Size = New System.Drawing.Size(58, 13)
        LabelActTypes.TabIndex = 55
        LabelActTypes.Text = "Act Types:"
        '
        'LabelMailLists
        '
        LabelMailLists.AutoSize = True
        LabelMailLists.Location = New System.Drawing.Point(9, 133)
        LabelMailLists.Name = "LabelMailLists"
        LabelMailLists.Size = New System.Drawing.Size(53, 13)
        LabelMailLists.TabIndex = 57
        LabelMailLists.Text = "Mail Lists:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(60, 99)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(41, 13)
        PhoneLabel.TabIndex = 48
        PhoneLabel.Text = "Phone:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(346, 83)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(91, 13)
        Label2.TabIndex = 67
        Label2.Text = "Registration Code"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DataNavigatorDefaults)
        Me.Panel1.Controls.Add(Me.ButtonExit)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 310)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(513, 36)
        Me.Panel1.TabIndex = 20
        '
        'DataNavigatorDefaults
        '
        Me.DataNavigatorDefaults.Buttons.CancelEdit.Enabled = False
        Me.DataNavigatorDefaults.Buttons.CancelEdit.Visible = False
        Me.DataNavigatorDefaults.Buttons.EndEdit.Enabled = False
        Me.DataNavigatorDefaults.Buttons.EndEdit.Visible = False
        Me.DataNavigatorDefaults.CustomButtons.AddRange(New DevExpress.XtraEditors.NavigatorCustomButton() {New DevExpress.XtraEditors.NavigatorCustomButton(-1, 9, False, ""), New DevExpress.XtraEditors.NavigatorCustomButton(-1, 10, False, "")})
        Me.DataNavigatorDefaults.DataSource = Me.DefaultsBindingSource
        Me.DataNavigatorDefaults.Location = New System.Drawing.Point(309, 7)
        Me.DataNavigatorDefaults.Name = "DataNavigatorDefaults"
        Me.DataNavigatorDefaults.Size = New System.Drawing.Size(180, 24)
        Me.DataNavigatorDefaults.TabIndex = 1
        Me.DataNavigatorDefaults.Text = "DataNavigator1"
        Me.DataNavigatorDefaults.Visible = False
        '
        'DefaultsBindingSource
        '
        Me.DefaultsBindingSource.DataMember = "Defaults"
        Me.DefaultsBindingSource.DataSource = Me.DataSetDefaultsSQLite
        '
        'DataSetDefaultsSQLite
        '
        Me.DataSetDefaultsSQLite.DataSetName = "DataSetDefaultsSQLite"
        Me.DataSetDefaultsSQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(3, 7)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(114, 23)
        Me.ButtonExit.TabIndex = 0
        Me.ButtonExit.Text = "E&xit and Save"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'TabPageMessages
        '
        Me.TabPageMessages.Controls.Add(ReceiptMsgLabel)
        Me.TabPageMessages.Controls.Add(Me.ReceiptMsgMemoEdit)
        Me.TabPageMessages.Controls.Add(DonationMsgLabel)
        Me.TabPageMessages.Controls.Add(Me.DonationMsgMemoEdit)
        Me.TabPageMessages.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMessages.Name = "TabPageMessages"
        Me.TabPageMessages.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMessages.Size = New System.Drawing.Size(505, 284)
        Me.TabPageMessages.TabIndex = 1
        Me.TabPageMessages.Text = "Messages"
        Me.TabPageMessages.UseVisualStyleBackColor = True
        '
        'ReceiptMsgMemoEdit
        '
        Me.ReceiptMsgMemoEdit.Location = New System.Drawing.Point(95, 150)
        Me.ReceiptMsgMemoEdit.Name = "ReceiptMsgMemoEdit"
        Me.ReceiptMsgMemoEdit.Size = New System.Drawing.Size(386, 128)
        Me.ReceiptMsgMemoEdit.TabIndex = 3
        '
        'DonationMsgMemoEdit
        '
        Me.DonationMsgMemoEdit.Location = New System.Drawing.Point(95, 12)
        Me.DonationMsgMemoEdit.Name = "DonationMsgMemoEdit"
        Me.DonationMsgMemoEdit.Size = New System.Drawing.Size(386, 132)
        Me.DonationMsgMemoEdit.TabIndex = 1
        '
        'TabPageGeneral
        '
        Me.TabPageGeneral.AutoScroll = True
        Me.TabPageGeneral.Controls.Add(Me.Button2)
        Me.TabPageGeneral.Controls.Add(Me.Header3TextEdit)
        Me.TabPageGeneral.Controls.Add(Me.Header1TextEdit)
        Me.TabPageGeneral.Controls.Add(Header1Label)
        Me.TabPageGeneral.Controls.Add(Me.Header2TextEdit)
        Me.TabPageGeneral.Controls.Add(Header2Label)
        Me.TabPageGeneral.Controls.Add(Header3Label)
        Me.TabPageGeneral.Controls.Add(Me.Header4TextEdit)
        Me.TabPageGeneral.Controls.Add(Header4Label)
        Me.TabPageGeneral.Location = New System.Drawing.Point(4, 22)
        Me.TabPageGeneral.Name = "TabPageGeneral"
        Me.TabPageGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageGeneral.Size = New System.Drawing.Size(505, 284)
        Me.TabPageGeneral.TabIndex = 0
        Me.TabPageGeneral.Text = "General"
        Me.TabPageGeneral.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(64, 113)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(298, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Set or Reset the Password"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Header3TextEdit
        '
        Me.Header3TextEdit.Location = New System.Drawing.Point(64, 52)
        Me.Header3TextEdit.Name = "Header3TextEdit"
        Me.Header3TextEdit.Properties.MaxLength = 50
        Me.Header3TextEdit.Size = New System.Drawing.Size(298, 20)
        Me.Header3TextEdit.TabIndex = 8
        '
        'Header1TextEdit
        '
        Me.Header1TextEdit.Location = New System.Drawing.Point(64, 6)
        Me.Header1TextEdit.Name = "Header1TextEdit"
        Me.Header1TextEdit.Properties.MaxLength = 50
        Me.Header1TextEdit.Size = New System.Drawing.Size(298, 20)
        Me.Header1TextEdit.TabIndex = 4
        '
        'Header2TextEdit
        '
        Me.Header2TextEdit.Location = New System.Drawing.Point(64, 29)
        Me.Header2TextEdit.Name = "Header2TextEdit"
        Me.Header2TextEdit.Properties.MaxLength = 50
        Me.Header2TextEdit.Size = New System.Drawing.Size(298, 20)
        Me.Header2TextEdit.TabIndex = 6
        '
        'Header4TextEdit
        '
        Me.Header4TextEdit.Location = New System.Drawing.Point(64, 75)
        Me.Header4TextEdit.Name = "Header4TextEdit"
        Me.Header4TextEdit.Properties.MaxLength = 50
        Me.Header4TextEdit.Size = New System.Drawing.Size(298, 20)
        Me.Header4TextEdit.TabIndex = 10
        '
        'TabControlDefaults
        '
        Me.TabControlDefaults.Controls.Add(Me.TabPageGeneral)
        Me.TabControlDefaults.Controls.Add(Me.TabPageMessages)
        Me.TabControlDefaults.Controls.Add(Me.TabPageTithes)
        Me.TabControlDefaults.Controls.Add(Me.TabPageEMail)
        Me.TabControlDefaults.Controls.Add(Me.TabPageRegistration)
        Me.TabControlDefaults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlDefaults.Location = New System.Drawing.Point(0, 0)
        Me.TabControlDefaults.Name = "TabControlDefaults"
        Me.TabControlDefaults.SelectedIndex = 0
        Me.TabControlDefaults.Size = New System.Drawing.Size(513, 310)
        Me.TabControlDefaults.TabIndex = 19
        '
        'TabPageTithes
        '
        Me.TabPageTithes.Controls.Add(Me.Label1)
        Me.TabPageTithes.Controls.Add(Me.NumericUpDownLastEnvNum)
        Me.TabPageTithes.Controls.Add(LabelMailLists)
        Me.TabPageTithes.Controls.Add(Me.MailListsCheckEdit)
        Me.TabPageTithes.Controls.Add(LabelActTypes)
        Me.TabPageTithes.Controls.Add(Me.ActTypesCheckEdit)
        Me.TabPageTithes.Controls.Add(NondeductBackColorLabel)
        Me.TabPageTithes.Controls.Add(Me.NondeductBackColorColorEdit)
        Me.TabPageTithes.Controls.Add(CanadianLabel)
        Me.TabPageTithes.Controls.Add(Me.CanadianCheckEdit)
        Me.TabPageTithes.Controls.Add(MailList4ToolTipLabel)
        Me.TabPageTithes.Controls.Add(Me.MailList4ToolTipTextBox)
        Me.TabPageTithes.Controls.Add(MailList3ToolTipLabel)
        Me.TabPageTithes.Controls.Add(Me.MailList3ToolTipTextBox)
        Me.TabPageTithes.Controls.Add(MailList2ToolTipLabel)
        Me.TabPageTithes.Controls.Add(Me.MailList2ToolTipTextBox)
        Me.TabPageTithes.Controls.Add(MailList1ToolTipLabel)
        Me.TabPageTithes.Controls.Add(Me.MailList1ToolTipTextBox)
        Me.TabPageTithes.Controls.Add(LastEnvNumLabel)
        Me.TabPageTithes.Controls.Add(TitheStatsLabel)
        Me.TabPageTithes.Controls.Add(Me.TitheStatsCheckEdit)
        Me.TabPageTithes.Controls.Add(PledgeBackColorLabel)
        Me.TabPageTithes.Controls.Add(Me.PledgeBackColorColorEdit)
        Me.TabPageTithes.Controls.Add(DonationBackColorLabel)
        Me.TabPageTithes.Controls.Add(Me.DonationBackColorColorEdit)
        Me.TabPageTithes.Controls.Add(FindByZipEnvPhLabel)
        Me.TabPageTithes.Controls.Add(Me.FindByZipEnvPhComboBox)
        Me.TabPageTithes.Controls.Add(TithesNotesLabel)
        Me.TabPageTithes.Controls.Add(Me.TithesNotesCheckEdit)
        Me.TabPageTithes.Controls.Add(CheckNumbersLabel)
        Me.TabPageTithes.Controls.Add(Me.CheckNumbersCheckEdit)
        Me.TabPageTithes.Controls.Add(PledgeLabel)
        Me.TabPageTithes.Controls.Add(Me.PledgeCheckEdit)
        Me.TabPageTithes.Location = New System.Drawing.Point(4, 22)
        Me.TabPageTithes.Name = "TabPageTithes"
        Me.TabPageTithes.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTithes.Size = New System.Drawing.Size(505, 284)
        Me.TabPageTithes.TabIndex = 3
        Me.TabPageTithes.Text = "Tithes"
        Me.TabPageTithes.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(175, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(275, 13)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "<---- Check if you want to track non deductible accounts."
        '
        'NumericUpDownLastEnvNum
        '
        Me.NumericUpDownLastEnvNum.Location = New System.Drawing.Point(337, 252)
        Me.NumericUpDownLastEnvNum.Maximum = New Decimal(New Integer() {1874919423, 2328306, 0, 0})
        Me.NumericUpDownLastEnvNum.Name = "NumericUpDownLastEnvNum"
        Me.NumericUpDownLastEnvNum.Size = New System.Drawing.Size(159, 20)
        Me.NumericUpDownLastEnvNum.TabIndex = 52
        Me.NumericUpDownLastEnvNum.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'MailListsCheckEdit
        '
        Me.MailListsCheckEdit.Location = New System.Drawing.Point(153, 130)
        Me.MailListsCheckEdit.Name = "MailListsCheckEdit"
        Me.MailListsCheckEdit.Properties.Caption = ""
        Me.MailListsCheckEdit.Size = New System.Drawing.Size(24, 19)
        Me.MailListsCheckEdit.TabIndex = 42
        '
        'ActTypesCheckEdit
        '
        Me.ActTypesCheckEdit.Location = New System.Drawing.Point(153, 111)
        Me.ActTypesCheckEdit.Name = "ActTypesCheckEdit"
        Me.ActTypesCheckEdit.Properties.Caption = ""
        Me.ActTypesCheckEdit.Size = New System.Drawing.Size(24, 19)
        Me.ActTypesCheckEdit.TabIndex = 41
        Me.ActTypesCheckEdit.ToolTip = "Most people leave this unchecked because they only want to track deductible type " & _
    "accounts."
        '
        'NondeductBackColorColorEdit
        '
        Me.NondeductBackColorColorEdit.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Me.DefaultsBindingSource, "NondeductBackColor", True))
        Me.NondeductBackColorColorEdit.EditValue = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NondeductBackColorColorEdit.Location = New System.Drawing.Point(155, 227)
        Me.NondeductBackColorColorEdit.Name = "NondeductBackColorColorEdit"
        Me.NondeductBackColorColorEdit.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NondeductBackColorColorEdit.Properties.Appearance.Options.UseBackColor = True
        Me.NondeductBackColorColorEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Default])})
        Me.NondeductBackColorColorEdit.Properties.StoreColorAsInteger = True
        Me.NondeductBackColorColorEdit.Size = New System.Drawing.Size(159, 20)
        Me.NondeductBackColorColorEdit.TabIndex = 49
        '
        'CanadianCheckEdit
        '
        Me.CanadianCheckEdit.Location = New System.Drawing.Point(153, 90)
        Me.CanadianCheckEdit.Name = "CanadianCheckEdit"
        Me.CanadianCheckEdit.Properties.Caption = ""
        Me.CanadianCheckEdit.Size = New System.Drawing.Size(24, 19)
        Me.CanadianCheckEdit.TabIndex = 40
        '
        'MailList4ToolTipTextBox
        '
        Me.MailList4ToolTipTextBox.Location = New System.Drawing.Point(293, 81)
        Me.MailList4ToolTipTextBox.MaxLength = 50
        Me.MailList4ToolTipTextBox.Name = "MailList4ToolTipTextBox"
        Me.MailList4ToolTipTextBox.Size = New System.Drawing.Size(203, 20)
        Me.MailList4ToolTipTextBox.TabIndex = 47
        '
        'MailList3ToolTipTextBox
        '
        Me.MailList3ToolTipTextBox.Location = New System.Drawing.Point(293, 58)
        Me.MailList3ToolTipTextBox.MaxLength = 50
        Me.MailList3ToolTipTextBox.Name = "MailList3ToolTipTextBox"
        Me.MailList3ToolTipTextBox.Size = New System.Drawing.Size(203, 20)
        Me.MailList3ToolTipTextBox.TabIndex = 46
        '
        'MailList2ToolTipTextBox
        '
        Me.MailList2ToolTipTextBox.Location = New System.Drawing.Point(293, 34)
        Me.MailList2ToolTipTextBox.MaxLength = 50
        Me.MailList2ToolTipTextBox.Name = "MailList2ToolTipTextBox"
        Me.MailList2ToolTipTextBox.Size = New System.Drawing.Size(203, 20)
        Me.MailList2ToolTipTextBox.TabIndex = 45
        '
        'MailList1ToolTipTextBox
        '
        Me.MailList1ToolTipTextBox.Location = New System.Drawing.Point(292, 10)
        Me.MailList1ToolTipTextBox.MaxLength = 50
        Me.MailList1ToolTipTextBox.Name = "MailList1ToolTipTextBox"
        Me.MailList1ToolTipTextBox.Size = New System.Drawing.Size(204, 20)
        Me.MailList1ToolTipTextBox.TabIndex = 44
        '
        'TitheStatsCheckEdit
        '
        Me.TitheStatsCheckEdit.Location = New System.Drawing.Point(153, 71)
        Me.TitheStatsCheckEdit.Name = "TitheStatsCheckEdit"
        Me.TitheStatsCheckEdit.Properties.Caption = ""
        Me.TitheStatsCheckEdit.Size = New System.Drawing.Size(24, 19)
        Me.TitheStatsCheckEdit.TabIndex = 39
        '
        'PledgeBackColorColorEdit
        '
        Me.PledgeBackColorColorEdit.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Me.DefaultsBindingSource, "PledgeBackColor", True))
        Me.PledgeBackColorColorEdit.EditValue = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PledgeBackColorColorEdit.Location = New System.Drawing.Point(155, 252)
        Me.PledgeBackColorColorEdit.Name = "PledgeBackColorColorEdit"
        Me.PledgeBackColorColorEdit.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PledgeBackColorColorEdit.Properties.Appearance.Options.UseBackColor = True
        Me.PledgeBackColorColorEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Default])})
        Me.PledgeBackColorColorEdit.Properties.StoreColorAsInteger = True
        Me.PledgeBackColorColorEdit.Size = New System.Drawing.Size(159, 20)
        Me.PledgeBackColorColorEdit.TabIndex = 50
        '
        'DonationBackColorColorEdit
        '
        Me.DonationBackColorColorEdit.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", Me.DefaultsBindingSource, "DonationBackColor", True))
        Me.DonationBackColorColorEdit.EditValue = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DonationBackColorColorEdit.Location = New System.Drawing.Point(155, 203)
        Me.DonationBackColorColorEdit.Name = "DonationBackColorColorEdit"
        Me.DonationBackColorColorEdit.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DonationBackColorColorEdit.Properties.Appearance.Options.UseBackColor = True
        Me.DonationBackColorColorEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Default])})
        Me.DonationBackColorColorEdit.Properties.StoreColorAsInteger = True
        Me.DonationBackColorColorEdit.Size = New System.Drawing.Size(159, 20)
        Me.DonationBackColorColorEdit.TabIndex = 48
        '
        'FindByZipEnvPhComboBox
        '
        Me.FindByZipEnvPhComboBox.FormattingEnabled = True
        Me.FindByZipEnvPhComboBox.Items.AddRange(New Object() {"Env", "Zip", "Ph1", "Ph2", "Type", "Email", "City", "None"})
        Me.FindByZipEnvPhComboBox.Location = New System.Drawing.Point(337, 203)
        Me.FindByZipEnvPhComboBox.Name = "FindByZipEnvPhComboBox"
        Me.FindByZipEnvPhComboBox.Size = New System.Drawing.Size(159, 21)
        Me.FindByZipEnvPhComboBox.TabIndex = 51
        '
        'TithesNotesCheckEdit
        '
        Me.TithesNotesCheckEdit.Location = New System.Drawing.Point(153, 52)
        Me.TithesNotesCheckEdit.Name = "TithesNotesCheckEdit"
        Me.TithesNotesCheckEdit.Properties.Caption = ""
        Me.TithesNotesCheckEdit.Size = New System.Drawing.Size(24, 19)
        Me.TithesNotesCheckEdit.TabIndex = 36
        '
        'CheckNumbersCheckEdit
        '
        Me.CheckNumbersCheckEdit.Location = New System.Drawing.Point(153, 33)
        Me.CheckNumbersCheckEdit.Name = "CheckNumbersCheckEdit"
        Me.CheckNumbersCheckEdit.Properties.Caption = ""
        Me.CheckNumbersCheckEdit.Size = New System.Drawing.Size(24, 19)
        Me.CheckNumbersCheckEdit.TabIndex = 34
        '
        'PledgeCheckEdit
        '
        Me.PledgeCheckEdit.Location = New System.Drawing.Point(153, 13)
        Me.PledgeCheckEdit.Name = "PledgeCheckEdit"
        Me.PledgeCheckEdit.Properties.Caption = ""
        Me.PledgeCheckEdit.Size = New System.Drawing.Size(24, 19)
        Me.PledgeCheckEdit.TabIndex = 32
        '
        'TabPageEMail
        '
        Me.TabPageEMail.Controls.Add(Me.Button1)
        Me.TabPageEMail.Controls.Add(LabelUseSSL)
        Me.TabPageEMail.Controls.Add(Me.CheckEditUseSSL)
        Me.TabPageEMail.Controls.Add(Me.CheckEditUseSPA)
        Me.TabPageEMail.Controls.Add(LabelUseSPA)
        Me.TabPageEMail.Controls.Add(Me.TextEditSmtpPassword)
        Me.TabPageEMail.Controls.Add(LabelSmtpPassword)
        Me.TabPageEMail.Controls.Add(Me.TextEditSmtpUser)
        Me.TabPageEMail.Controls.Add(LabelSmtpUser)
        Me.TabPageEMail.Controls.Add(LabelOutgoingEmail)
        Me.TabPageEMail.Controls.Add(Me.TextEditSmtpPort)
        Me.TabPageEMail.Controls.Add(LabelSmtpPort)
        Me.TabPageEMail.Controls.Add(Me.TextEditSmtpServer)
        Me.TabPageEMail.Controls.Add(LabelSmtpServer)
        Me.TabPageEMail.Controls.Add(LabelEMailAddress)
        Me.TabPageEMail.Controls.Add(Me.TextEditEMailAddress)
        Me.TabPageEMail.Controls.Add(LabelEMailName)
        Me.TabPageEMail.Controls.Add(Me.TextEditEmailName)
        Me.TabPageEMail.Location = New System.Drawing.Point(4, 22)
        Me.TabPageEMail.Name = "TabPageEMail"
        Me.TabPageEMail.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageEMail.Size = New System.Drawing.Size(505, 284)
        Me.TabPageEMail.TabIndex = 4
        Me.TabPageEMail.Text = "EMail"
        Me.TabPageEMail.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(11, 243)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(486, 23)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Send a test email using the above settings"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckEditUseSSL
        '
        Me.CheckEditUseSSL.Location = New System.Drawing.Point(224, 193)
        Me.CheckEditUseSSL.Name = "CheckEditUseSSL"
        Me.CheckEditUseSSL.Properties.Caption = ""
        Me.CheckEditUseSSL.Size = New System.Drawing.Size(24, 19)
        Me.CheckEditUseSSL.TabIndex = 32
        Me.CheckEditUseSSL.ToolTip = "SSL is probably off.  If on, you may need to set the port to 587."
        '
        'CheckEditUseSPA
        '
        Me.CheckEditUseSPA.Location = New System.Drawing.Point(223, 218)
        Me.CheckEditUseSPA.Name = "CheckEditUseSPA"
        Me.CheckEditUseSPA.Properties.Caption = ""
        Me.CheckEditUseSPA.Size = New System.Drawing.Size(24, 19)
        Me.CheckEditUseSPA.TabIndex = 31
        Me.CheckEditUseSPA.ToolTip = "Secure Password Authentication is probably off"
        Me.CheckEditUseSPA.Visible = False
        '
        'TextEditSmtpPassword
        '
        Me.TextEditSmtpPassword.Location = New System.Drawing.Point(225, 167)
        Me.TextEditSmtpPassword.Name = "TextEditSmtpPassword"
        Me.TextEditSmtpPassword.Properties.MaxLength = 50
        Me.TextEditSmtpPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEditSmtpPassword.Size = New System.Drawing.Size(272, 20)
        Me.TextEditSmtpPassword.TabIndex = 17
        Me.TextEditSmtpPassword.ToolTip = "The password for the above user ID"
        '
        'TextEditSmtpUser
        '
        Me.TextEditSmtpUser.Location = New System.Drawing.Point(225, 141)
        Me.TextEditSmtpUser.Name = "TextEditSmtpUser"
        Me.TextEditSmtpUser.Properties.MaxLength = 50
        Me.TextEditSmtpUser.Size = New System.Drawing.Size(272, 20)
        Me.TextEditSmtpUser.TabIndex = 15
        Me.TextEditSmtpUser.ToolTip = "The User ID that logs into the SMTP server."
        '
        'TextEditSmtpPort
        '
        Me.TextEditSmtpPort.Location = New System.Drawing.Point(225, 115)
        Me.TextEditSmtpPort.Name = "TextEditSmtpPort"
        Me.TextEditSmtpPort.Size = New System.Drawing.Size(36, 20)
        Me.TextEditSmtpPort.TabIndex = 12
        Me.TextEditSmtpPort.ToolTip = "Normally port 25."
        '
        'TextEditSmtpServer
        '
        Me.TextEditSmtpServer.Location = New System.Drawing.Point(225, 89)
        Me.TextEditSmtpServer.Name = "TextEditSmtpServer"
        Me.TextEditSmtpServer.Properties.MaxLength = 50
        Me.TextEditSmtpServer.Size = New System.Drawing.Size(272, 20)
        Me.TextEditSmtpServer.TabIndex = 10
        Me.TextEditSmtpServer.ToolTip = "The server that will send the messages .  Ask your administrator."
        '
        'TextEditEMailAddress
        '
        Me.TextEditEMailAddress.Location = New System.Drawing.Point(225, 63)
        Me.TextEditEMailAddress.Name = "TextEditEMailAddress"
        Me.TextEditEMailAddress.Properties.MaxLength = 50
        Me.TextEditEMailAddress.Size = New System.Drawing.Size(272, 20)
        Me.TextEditEMailAddress.TabIndex = 7
        Me.TextEditEMailAddress.ToolTip = "The email address of the above person"
        '
        'TextEditEmailName
        '
        Me.TextEditEmailName.Location = New System.Drawing.Point(225, 37)
        Me.TextEditEmailName.Name = "TextEditEmailName"
        Me.TextEditEmailName.Properties.MaxLength = 50
        Me.TextEditEmailName.Size = New System.Drawing.Size(272, 20)
        Me.TextEditEmailName.TabIndex = 5
        Me.TextEditEmailName.ToolTip = "This is typically the name of the financial secretary"
        '
        'TabPageRegistration
        '
        Me.TabPageRegistration.Controls.Add(Me.ButtonCopyToClipboard)
        Me.TabPageRegistration.Controls.Add(Me.ButtonPrintRegInfo)
        Me.TabPageRegistration.Controls.Add(Me.ButtonEmailRegistration)
        Me.TabPageRegistration.Controls.Add(Label2)
        Me.TabPageRegistration.Controls.Add(Me.RegisteredCodeTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.ContactEmailTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.ContactPhoneTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.ContactCountryTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.ContactZipTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.ContactStateTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.ContactCityTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.ContactAddressTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.ContactNameTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.LabelContactEmail)
        Me.TabPageRegistration.Controls.Add(Me.LabelContactPhone)
        Me.TabPageRegistration.Controls.Add(Me.LabelContactCountry)
        Me.TabPageRegistration.Controls.Add(Me.LabelContactZip)
        Me.TabPageRegistration.Controls.Add(Me.LabelContactState)
        Me.TabPageRegistration.Controls.Add(Me.LabelContactCity)
        Me.TabPageRegistration.Controls.Add(Me.LabelContactAddress)
        Me.TabPageRegistration.Controls.Add(Me.LabelContactName)
        Me.TabPageRegistration.Controls.Add(Me.LabelContactInfo)
        Me.TabPageRegistration.Controls.Add(PhoneLabel)
        Me.TabPageRegistration.Controls.Add(Me.PhoneTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.CountryTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.ZipTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.StateTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.CityTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.AddressTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.RegisterNameTextEdit)
        Me.TabPageRegistration.Controls.Add(Me.LabelCountry)
        Me.TabPageRegistration.Controls.Add(Me.LabelZip)
        Me.TabPageRegistration.Controls.Add(Me.LabelState)
        Me.TabPageRegistration.Controls.Add(Me.LabelCity)
        Me.TabPageRegistration.Controls.Add(Me.LabelAddress)
        Me.TabPageRegistration.Controls.Add(Me.LabelRegisterName)
        Me.TabPageRegistration.Location = New System.Drawing.Point(4, 22)
        Me.TabPageRegistration.Name = "TabPageRegistration"
        Me.TabPageRegistration.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageRegistration.Size = New System.Drawing.Size(505, 284)
        Me.TabPageRegistration.TabIndex = 5
        Me.TabPageRegistration.Text = "Registration"
        Me.TabPageRegistration.UseVisualStyleBackColor = True
        '
        'ButtonPrintRegInfo
        '
        Me.ButtonPrintRegInfo.Location = New System.Drawing.Point(346, 231)
        Me.ButtonPrintRegInfo.Name = "ButtonPrintRegInfo"
        Me.ButtonPrintRegInfo.Size = New System.Drawing.Size(108, 23)
        Me.ButtonPrintRegInfo.TabIndex = 2
        Me.ButtonPrintRegInfo.Text = "Print Registration"
        Me.ButtonPrintRegInfo.UseVisualStyleBackColor = True
        '
        'ButtonEmailRegistration
        '
        Me.ButtonEmailRegistration.Location = New System.Drawing.Point(346, 208)
        Me.ButtonEmailRegistration.Name = "ButtonEmailRegistration"
        Me.ButtonEmailRegistration.Size = New System.Drawing.Size(108, 23)
        Me.ButtonEmailRegistration.TabIndex = 2
        Me.ButtonEmailRegistration.Text = "EMail Information"
        Me.ButtonEmailRegistration.UseVisualStyleBackColor = True
        Me.ButtonEmailRegistration.Visible = False
        '
        'RegisteredCodeTextEdit
        '
        Me.RegisteredCodeTextEdit.EditValue = ""
        Me.RegisteredCodeTextEdit.EnterMoveNextControl = True
        Me.RegisteredCodeTextEdit.Location = New System.Drawing.Point(346, 99)
        Me.RegisteredCodeTextEdit.Name = "RegisteredCodeTextEdit"
        Me.RegisteredCodeTextEdit.Properties.MaxLength = 50
        Me.RegisteredCodeTextEdit.Size = New System.Drawing.Size(108, 20)
        Me.RegisteredCodeTextEdit.TabIndex = 66
        '
        'ContactEmailTextEdit
        '
        Me.ContactEmailTextEdit.EditValue = ""
        Me.ContactEmailTextEdit.EnterMoveNextControl = True
        Me.ContactEmailTextEdit.Location = New System.Drawing.Point(185, 256)
        Me.ContactEmailTextEdit.Name = "ContactEmailTextEdit"
        Me.ContactEmailTextEdit.Properties.MaxLength = 50
        Me.ContactEmailTextEdit.Size = New System.Drawing.Size(155, 20)
        Me.ContactEmailTextEdit.TabIndex = 65
        '
        'ContactPhoneTextEdit
        '
        Me.ContactPhoneTextEdit.EditValue = ""
        Me.ContactPhoneTextEdit.EnterMoveNextControl = True
        Me.ContactPhoneTextEdit.Location = New System.Drawing.Point(185, 233)
        Me.ContactPhoneTextEdit.Name = "ContactPhoneTextEdit"
        Me.ContactPhoneTextEdit.Properties.MaxLength = 50
        Me.ContactPhoneTextEdit.Size = New System.Drawing.Size(155, 20)
        Me.ContactPhoneTextEdit.TabIndex = 64
        '
        'ContactCountryTextEdit
        '
        Me.ContactCountryTextEdit.EditValue = ""
        Me.ContactCountryTextEdit.EnterMoveNextControl = True
        Me.ContactCountryTextEdit.Location = New System.Drawing.Point(185, 209)
        Me.ContactCountryTextEdit.Name = "ContactCountryTextEdit"
        Me.ContactCountryTextEdit.Properties.MaxLength = 50
        Me.ContactCountryTextEdit.Size = New System.Drawing.Size(155, 20)
        Me.ContactCountryTextEdit.TabIndex = 63
        '
        'ContactZipTextEdit
        '
        Me.ContactZipTextEdit.EditValue = ""
        Me.ContactZipTextEdit.EnterMoveNextControl = True
        Me.ContactZipTextEdit.Location = New System.Drawing.Point(346, 186)
        Me.ContactZipTextEdit.Name = "ContactZipTextEdit"
        Me.ContactZipTextEdit.Properties.MaxLength = 10
        Me.ContactZipTextEdit.Size = New System.Drawing.Size(108, 20)
        Me.ContactZipTextEdit.TabIndex = 62
        '
        'ContactStateTextEdit
        '
        Me.ContactStateTextEdit.EditValue = ""
        Me.ContactStateTextEdit.EnterMoveNextControl = True
        Me.ContactStateTextEdit.Location = New System.Drawing.Point(303, 186)
        Me.ContactStateTextEdit.Name = "ContactStateTextEdit"
        Me.ContactStateTextEdit.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ContactStateTextEdit.Properties.MaxLength = 2
        Me.ContactStateTextEdit.Size = New System.Drawing.Size(37, 20)
        Me.ContactStateTextEdit.TabIndex = 61
        '
        'ContactCityTextEdit
        '
        Me.ContactCityTextEdit.EditValue = ""
        Me.ContactCityTextEdit.EnterMoveNextControl = True
        Me.ContactCityTextEdit.Location = New System.Drawing.Point(185, 186)
        Me.ContactCityTextEdit.Name = "ContactCityTextEdit"
        Me.ContactCityTextEdit.Properties.MaxLength = 50
        Me.ContactCityTextEdit.Size = New System.Drawing.Size(112, 20)
        Me.ContactCityTextEdit.TabIndex = 60
        '
        'ContactAddressTextEdit
        '
        Me.ContactAddressTextEdit.EditValue = ""
        Me.ContactAddressTextEdit.EnterMoveNextControl = True
        Me.ContactAddressTextEdit.Location = New System.Drawing.Point(185, 165)
        Me.ContactAddressTextEdit.Name = "ContactAddressTextEdit"
        Me.ContactAddressTextEdit.Properties.MaxLength = 50
        Me.ContactAddressTextEdit.Size = New System.Drawing.Size(269, 20)
        Me.ContactAddressTextEdit.TabIndex = 59
        '
        'ContactNameTextEdit
        '
        Me.ContactNameTextEdit.EditValue = ""
        Me.ContactNameTextEdit.EnterMoveNextControl = True
        Me.ContactNameTextEdit.Location = New System.Drawing.Point(185, 144)
        Me.ContactNameTextEdit.Name = "ContactNameTextEdit"
        Me.ContactNameTextEdit.Properties.MaxLength = 50
        Me.ContactNameTextEdit.Size = New System.Drawing.Size(269, 20)
        Me.ContactNameTextEdit.TabIndex = 58
        '
        'LabelContactEmail
        '
        Me.LabelContactEmail.Location = New System.Drawing.Point(60, 256)
        Me.LabelContactEmail.Name = "LabelContactEmail"
        Me.LabelContactEmail.Size = New System.Drawing.Size(32, 13)
        Me.LabelContactEmail.TabIndex = 57
        Me.LabelContactEmail.Text = "Email"
        '
        'LabelContactPhone
        '
        Me.LabelContactPhone.Location = New System.Drawing.Point(60, 233)
        Me.LabelContactPhone.Name = "LabelContactPhone"
        Me.LabelContactPhone.Size = New System.Drawing.Size(38, 13)
        Me.LabelContactPhone.TabIndex = 56
        Me.LabelContactPhone.Text = "Phone"
        '
        'LabelContactCountry
        '
        Me.LabelContactCountry.Location = New System.Drawing.Point(60, 209)
        Me.LabelContactCountry.Name = "LabelContactCountry"
        Me.LabelContactCountry.Size = New System.Drawing.Size(43, 13)
        Me.LabelContactCountry.TabIndex = 55
        Me.LabelContactCountry.Text = "Country"
        '
        'LabelContactZip
        '
        Me.LabelContactZip.Location = New System.Drawing.Point(128, 186)
        Me.LabelContactZip.Name = "LabelContactZip"
        Me.LabelContactZip.Size = New System.Drawing.Size(22, 13)
        Me.LabelContactZip.TabIndex = 54
        Me.LabelContactZip.Text = "Zip"
        '
        'LabelContactState
        '
        Me.LabelContactState.Location = New System.Drawing.Point(90, 186)
        Me.LabelContactState.Name = "LabelContactState"
        Me.LabelContactState.Size = New System.Drawing.Size(32, 13)
        Me.LabelContactState.TabIndex = 53
        Me.LabelContactState.Text = "State"
        '
        'LabelContactCity
        '
        Me.LabelContactCity.Location = New System.Drawing.Point(60, 186)
        Me.LabelContactCity.Name = "LabelContactCity"
        Me.LabelContactCity.Size = New System.Drawing.Size(24, 13)
        Me.LabelContactCity.TabIndex = 52
        Me.LabelContactCity.Text = "City"
        '
        'LabelContactAddress
        '
        Me.LabelContactAddress.Location = New System.Drawing.Point(60, 165)
        Me.LabelContactAddress.Name = "LabelContactAddress"
        Me.LabelContactAddress.Size = New System.Drawing.Size(45, 13)
        Me.LabelContactAddress.TabIndex = 51
        Me.LabelContactAddress.Text = "Address"
        '
        'LabelContactName
        '
        Me.LabelContactName.Location = New System.Drawing.Point(60, 144)
        Me.LabelContactName.Name = "LabelContactName"
        Me.LabelContactName.Size = New System.Drawing.Size(35, 13)
        Me.LabelContactName.TabIndex = 50
        Me.LabelContactName.Text = "Name"
        '
        'LabelContactInfo
        '
        Me.LabelContactInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelContactInfo.Location = New System.Drawing.Point(182, 125)
        Me.LabelContactInfo.Name = "LabelContactInfo"
        Me.LabelContactInfo.Size = New System.Drawing.Size(261, 18)
        Me.LabelContactInfo.TabIndex = 49
        Me.LabelContactInfo.Text = "Contact Information"
        '
        'PhoneTextEdit
        '
        Me.PhoneTextEdit.EditValue = ""
        Me.PhoneTextEdit.EnterMoveNextControl = True
        Me.PhoneTextEdit.Location = New System.Drawing.Point(185, 99)
        Me.PhoneTextEdit.Name = "PhoneTextEdit"
        Me.PhoneTextEdit.Properties.MaxLength = 50
        Me.PhoneTextEdit.Size = New System.Drawing.Size(155, 20)
        Me.PhoneTextEdit.TabIndex = 47
        '
        'CountryTextEdit
        '
        Me.CountryTextEdit.EditValue = ""
        Me.CountryTextEdit.EnterMoveNextControl = True
        Me.CountryTextEdit.Location = New System.Drawing.Point(185, 76)
        Me.CountryTextEdit.Name = "CountryTextEdit"
        Me.CountryTextEdit.Properties.MaxLength = 50
        Me.CountryTextEdit.Size = New System.Drawing.Size(155, 20)
        Me.CountryTextEdit.TabIndex = 46
        '
        'ZipTextEdit
        '
        Me.ZipTextEdit.EditValue = ""
        Me.ZipTextEdit.EnterMoveNextControl = True
        Me.ZipTextEdit.Location = New System.Drawing.Point(346, 53)
        Me.ZipTextEdit.Name = "ZipTextEdit"
        Me.ZipTextEdit.Properties.MaxLength = 10
        Me.ZipTextEdit.Size = New System.Drawing.Size(108, 20)
        Me.ZipTextEdit.TabIndex = 45
        '
        'StateTextEdit
        '
        Me.StateTextEdit.EditValue = ""
        Me.StateTextEdit.EnterMoveNextControl = True
        Me.StateTextEdit.Location = New System.Drawing.Point(303, 53)
        Me.StateTextEdit.Name = "StateTextEdit"
        Me.StateTextEdit.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.StateTextEdit.Properties.MaxLength = 2
        Me.StateTextEdit.Size = New System.Drawing.Size(37, 20)
        Me.StateTextEdit.TabIndex = 44
        '
        'CityTextEdit
        '
        Me.CityTextEdit.EditValue = ""
        Me.CityTextEdit.EnterMoveNextControl = True
        Me.CityTextEdit.Location = New System.Drawing.Point(185, 53)
        Me.CityTextEdit.Name = "CityTextEdit"
        Me.CityTextEdit.Properties.MaxLength = 50
        Me.CityTextEdit.Size = New System.Drawing.Size(112, 20)
        Me.CityTextEdit.TabIndex = 43
        '
        'AddressTextEdit
        '
        Me.AddressTextEdit.EditValue = ""
        Me.AddressTextEdit.EnterMoveNextControl = True
        Me.AddressTextEdit.Location = New System.Drawing.Point(185, 32)
        Me.AddressTextEdit.Name = "AddressTextEdit"
        Me.AddressTextEdit.Properties.MaxLength = 50
        Me.AddressTextEdit.Size = New System.Drawing.Size(269, 20)
        Me.AddressTextEdit.TabIndex = 42
        '
        'RegisterNameTextEdit
        '
        Me.RegisterNameTextEdit.EditValue = ""
        Me.RegisterNameTextEdit.EnterMoveNextControl = True
        Me.RegisterNameTextEdit.Location = New System.Drawing.Point(185, 10)
        Me.RegisterNameTextEdit.Name = "RegisterNameTextEdit"
        Me.RegisterNameTextEdit.Properties.MaxLength = 50
        Me.RegisterNameTextEdit.Size = New System.Drawing.Size(269, 20)
        Me.RegisterNameTextEdit.TabIndex = 41
        '
        'LabelCountry
        '
        Me.LabelCountry.Location = New System.Drawing.Point(60, 76)
        Me.LabelCountry.Name = "LabelCountry"
        Me.LabelCountry.Size = New System.Drawing.Size(43, 13)
        Me.LabelCountry.TabIndex = 40
        Me.LabelCountry.Text = "Country"
        '
        'LabelZip
        '
        Me.LabelZip.Location = New System.Drawing.Point(128, 53)
        Me.LabelZip.Name = "LabelZip"
        Me.LabelZip.Size = New System.Drawing.Size(22, 13)
        Me.LabelZip.TabIndex = 39
        Me.LabelZip.Text = "Zip"
        '
        'LabelState
        '
        Me.LabelState.Location = New System.Drawing.Point(90, 53)
        Me.LabelState.Name = "LabelState"
        Me.LabelState.Size = New System.Drawing.Size(32, 13)
        Me.LabelState.TabIndex = 38
        Me.LabelState.Text = "State"
        '
        'LabelCity
        '
        Me.LabelCity.Location = New System.Drawing.Point(60, 53)
        Me.LabelCity.Name = "LabelCity"
        Me.LabelCity.Size = New System.Drawing.Size(24, 13)
        Me.LabelCity.TabIndex = 37
        Me.LabelCity.Text = "City"
        '
        'LabelAddress
        '
        Me.LabelAddress.Location = New System.Drawing.Point(60, 32)
        Me.LabelAddress.Name = "LabelAddress"
        Me.LabelAddress.Size = New System.Drawing.Size(45, 13)
        Me.LabelAddress.TabIndex = 36
        Me.LabelAddress.Text = "Address"
        '
        'LabelRegisterName
        '
        Me.LabelRegisterName.Location = New System.Drawing.Point(60, 10)
        Me.LabelRegisterName.Name = "LabelRegisterName"
        Me.LabelRegisterName.Size = New System.Drawing.Size(62, 13)
        Me.LabelRegisterName.TabIndex = 35
        Me.LabelRegisterName.Text = "Register To"
        '
        'DefaultsTableAdapterSQLite
        '
        Me.DefaultsTableAdapterSQLite.ClearBeforeFill = True
        '
        'ButtonCopyToClipboard
        '
        Me.ButtonCopyToClipboard.Location = New System.Drawing.Point(346, 255)
        Me.ButtonCopyToClipboard.Name = "ButtonCopyToClipboard"
        Me.ButtonCopyToClipboard.Size = New System.Drawing.Size(108, 23)
        Me.ButtonCopyToClipboard.TabIndex = 68
        Me.ButtonCopyToClipboard.Text = "Copy to Clipboard"
        Me.ButtonCopyToClipboard.UseVisualStyleBackColor = True
        '
        'garvanexFormDefaults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 346)
        Me.Controls.Add(Me.TabControlDefaults)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "garvanexFormDefaults"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options"
        Me.Panel1.ResumeLayout(False)
        CType(Me.DefaultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDefaultsSQLite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMessages.ResumeLayout(False)
        Me.TabPageMessages.PerformLayout()
        CType(Me.ReceiptMsgMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonationMsgMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageGeneral.ResumeLayout(False)
        Me.TabPageGeneral.PerformLayout()
        CType(Me.Header3TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Header1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Header2TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Header4TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlDefaults.ResumeLayout(False)
        Me.TabPageTithes.ResumeLayout(False)
        Me.TabPageTithes.PerformLayout()
        CType(Me.NumericUpDownLastEnvNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailListsCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActTypesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NondeductBackColorColorEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CanadianCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitheStatsCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PledgeBackColorColorEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonationBackColorColorEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TithesNotesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckNumbersCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PledgeCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageEMail.ResumeLayout(False)
        Me.TabPageEMail.PerformLayout()
        CType(Me.CheckEditUseSSL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditUseSPA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditSmtpPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditSmtpUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditSmtpPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditSmtpServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditEMailAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEditEmailName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRegistration.ResumeLayout(False)
        Me.TabPageRegistration.PerformLayout()
        CType(Me.RegisteredCodeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactEmailTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactPhoneTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactCountryTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactZipTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactStateTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactCityTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactAddressTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhoneTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZipTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegisterNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents TabPageMessages As System.Windows.Forms.TabPage
    Friend WithEvents ReceiptMsgMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DonationMsgMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TabPageGeneral As System.Windows.Forms.TabPage
    Friend WithEvents Header3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Header1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Header2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Header4TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TabControlDefaults As System.Windows.Forms.TabControl
    Friend WithEvents TabPageTithes As System.Windows.Forms.TabPage
    Friend WithEvents TitheStatsCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PledgeBackColorColorEdit As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents DonationBackColorColorEdit As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents FindByZipEnvPhComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TithesNotesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckNumbersCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PledgeCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MailList4ToolTipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailList3ToolTipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailList2ToolTipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailList1ToolTipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPageEMail As System.Windows.Forms.TabPage
    Friend WithEvents TextEditEmailName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditEMailAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditSmtpPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditSmtpServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEditSmtpUser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckEditUseSSL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEditUseSPA As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TextEditSmtpPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataNavigatorDefaults As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents CanadianCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents NondeductBackColorColorEdit As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents DataSetDefaultsSQLite As Tithe.DataSetDefaultsSQLite
    Friend WithEvents DefaultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DefaultsTableAdapterSQLite As Tithe.DataSetDefaultsSQLiteTableAdapters.DefaultsTableAdapter
    Friend WithEvents MailListsCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ActTypesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents NumericUpDownLastEnvNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPageRegistration As System.Windows.Forms.TabPage
    Friend WithEvents PhoneTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CountryTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ZipTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents StateTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CityTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AddressTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RegisterNameTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelCountry As System.Windows.Forms.Label
    Friend WithEvents LabelZip As System.Windows.Forms.Label
    Friend WithEvents LabelState As System.Windows.Forms.Label
    Friend WithEvents LabelCity As System.Windows.Forms.Label
    Friend WithEvents LabelAddress As System.Windows.Forms.Label
    Friend WithEvents LabelRegisterName As System.Windows.Forms.Label
    Friend WithEvents RegisteredCodeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContactEmailTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContactPhoneTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContactCountryTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContactZipTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContactStateTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContactCityTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContactAddressTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContactNameTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelContactEmail As System.Windows.Forms.Label
    Friend WithEvents LabelContactPhone As System.Windows.Forms.Label
    Friend WithEvents LabelContactCountry As System.Windows.Forms.Label
    Friend WithEvents LabelContactZip As System.Windows.Forms.Label
    Friend WithEvents LabelContactState As System.Windows.Forms.Label
    Friend WithEvents LabelContactCity As System.Windows.Forms.Label
    Friend WithEvents LabelContactAddress As System.Windows.Forms.Label
    Friend WithEvents LabelContactName As System.Windows.Forms.Label
    Friend WithEvents LabelContactInfo As System.Windows.Forms.Label
    Friend WithEvents ButtonEmailRegistration As System.Windows.Forms.Button
    Friend WithEvents ButtonPrintRegInfo As System.Windows.Forms.Button
    Friend WithEvents ButtonCopyToClipboard As System.Windows.Forms.Button
End Class
