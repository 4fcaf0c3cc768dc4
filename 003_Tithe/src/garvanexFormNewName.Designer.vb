<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class garvanexFormNewName
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LabelGiverType As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim SalutationLabel As System.Windows.Forms.Label
        Dim CountryLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim MiscInfoLabel As System.Windows.Forms.Label
        Dim LabelNameLabel As System.Windows.Forms.Label
        Dim EnvelopeLabel As System.Windows.Forms.Label
        Dim LabelDateAdded As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(garvanexFormNewName))
        Me.Zip2CityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetZip2CitySQLite = New Tithe.DataSetZip2CitySQLite()
        Me.LabelPhone2Name = New System.Windows.Forms.Label()
        Me.LabelPhone1Name = New System.Windows.Forms.Label()
        Me.ComboBoxGiverType = New System.Windows.Forms.ComboBox()
        Me.ComboBoxPhone2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxPhone1 = New System.Windows.Forms.ComboBox()
        Me.MemoEditNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.DontPrintDonationRptCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.DontPrintLabelCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.SendReportsViaEMailCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.EmailTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MailList4CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.MailList3CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.MailList2CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.MailList1CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.SalutationTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Phone2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Phone1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CountryTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ZipTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.StateTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CityLabel = New System.Windows.Forms.Label()
        Me.CityTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AddressTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MiscInfoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelNameTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EnvelopeSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.Zip2CityTableAdapter = New Tithe.DataSetZip2CitySQLiteTableAdapters.Zip2CityTableAdapter()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.DateEditAppendDt = New DevExpress.XtraEditors.DateEdit()
        Me.MailList1Label = New System.Windows.Forms.Label()
        LabelGiverType = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        SalutationLabel = New System.Windows.Forms.Label()
        CountryLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        MiscInfoLabel = New System.Windows.Forms.Label()
        LabelNameLabel = New System.Windows.Forms.Label()
        EnvelopeLabel = New System.Windows.Forms.Label()
        LabelDateAdded = New System.Windows.Forms.Label()
        CType(Me.Zip2CityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetZip2CitySQLite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DontPrintDonationRptCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DontPrintLabelCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SendReportsViaEMailCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailList4CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailList3CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailList2CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailList1CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalutationTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phone2TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phone1TextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZipTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MiscInfoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnvelopeSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DateEditAppendDt.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditAppendDt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelGiverType
        '
        LabelGiverType.AutoSize = True
        LabelGiverType.Location = New System.Drawing.Point(193, 10)
        LabelGiverType.Name = "LabelGiverType"
        LabelGiverType.Size = New System.Drawing.Size(59, 13)
        LabelGiverType.TabIndex = 76
        LabelGiverType.Text = "Giver Type"
        '
        'NotesLabel
        '
        NotesLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        NotesLabel.Location = New System.Drawing.Point(44, 265)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        NotesLabel.Size = New System.Drawing.Size(69, 15)
        NotesLabel.TabIndex = 75
        NotesLabel.Text = "Notes:"
        NotesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmailLabel
        '
        EmailLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        EmailLabel.Location = New System.Drawing.Point(44, 242)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        EmailLabel.Size = New System.Drawing.Size(69, 16)
        EmailLabel.TabIndex = 71
        EmailLabel.Text = "Email:"
        EmailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SalutationLabel
        '
        SalutationLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        SalutationLabel.Location = New System.Drawing.Point(44, 220)
        SalutationLabel.Name = "SalutationLabel"
        SalutationLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        SalutationLabel.Size = New System.Drawing.Size(72, 16)
        SalutationLabel.TabIndex = 61
        SalutationLabel.Text = "Salutation:"
        SalutationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CountryLabel
        '
        CountryLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        CountryLabel.Location = New System.Drawing.Point(44, 139)
        CountryLabel.Name = "CountryLabel"
        CountryLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        CountryLabel.Size = New System.Drawing.Size(71, 16)
        CountryLabel.TabIndex = 54
        CountryLabel.Text = "Country:"
        CountryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AddressLabel
        '
        AddressLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        AddressLabel.Location = New System.Drawing.Point(44, 95)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        AddressLabel.Size = New System.Drawing.Size(69, 16)
        AddressLabel.TabIndex = 49
        AddressLabel.Text = "Address:"
        AddressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MiscInfoLabel
        '
        MiscInfoLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        MiscInfoLabel.Location = New System.Drawing.Point(32, 74)
        MiscInfoLabel.Name = "MiscInfoLabel"
        MiscInfoLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        MiscInfoLabel.Size = New System.Drawing.Size(81, 16)
        MiscInfoLabel.TabIndex = 46
        MiscInfoLabel.Text = "Misc Info:"
        MiscInfoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelNameLabel
        '
        LabelNameLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        LabelNameLabel.Location = New System.Drawing.Point(11, 53)
        LabelNameLabel.Name = "LabelNameLabel"
        LabelNameLabel.Size = New System.Drawing.Size(102, 16)
        LabelNameLabel.TabIndex = 44
        LabelNameLabel.Text = "Label Name:"
        LabelNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EnvelopeLabel
        '
        EnvelopeLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        EnvelopeLabel.Location = New System.Drawing.Point(8, 25)
        EnvelopeLabel.Name = "EnvelopeLabel"
        EnvelopeLabel.Size = New System.Drawing.Size(104, 20)
        EnvelopeLabel.TabIndex = 42
        EnvelopeLabel.Text = "Envelope/Mbr:"
        EnvelopeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDateAdded
        '
        LabelDateAdded.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        LabelDateAdded.Location = New System.Drawing.Point(42, 322)
        LabelDateAdded.Name = "LabelDateAdded"
        LabelDateAdded.RightToLeft = System.Windows.Forms.RightToLeft.No
        LabelDateAdded.Size = New System.Drawing.Size(69, 15)
        LabelDateAdded.TabIndex = 81
        LabelDateAdded.Text = "Date Added:"
        LabelDateAdded.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Zip2CityBindingSource
        '
        Me.Zip2CityBindingSource.DataMember = "Zip2City"
        Me.Zip2CityBindingSource.DataSource = Me.DataSetZip2CitySQLite
        '
        'DataSetZip2CitySQLite
        '
        Me.DataSetZip2CitySQLite.DataSetName = "DataSetZip2CitySQLite"
        Me.DataSetZip2CitySQLite.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelPhone2Name
        '
        Me.LabelPhone2Name.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPhone2Name.Location = New System.Drawing.Point(29, 190)
        Me.LabelPhone2Name.Name = "LabelPhone2Name"
        Me.LabelPhone2Name.Size = New System.Drawing.Size(84, 16)
        Me.LabelPhone2Name.TabIndex = 78
        Me.LabelPhone2Name.Text = "Cell Phone"
        Me.LabelPhone2Name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPhone1Name
        '
        Me.LabelPhone1Name.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPhone1Name.Location = New System.Drawing.Point(29, 166)
        Me.LabelPhone1Name.Name = "LabelPhone1Name"
        Me.LabelPhone1Name.Size = New System.Drawing.Size(84, 16)
        Me.LabelPhone1Name.TabIndex = 77
        Me.LabelPhone1Name.Text = "Home Phone"
        Me.LabelPhone1Name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxGiverType
        '
        Me.ComboBoxGiverType.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxGiverType.FormattingEnabled = True
        Me.ComboBoxGiverType.Items.AddRange(New Object() {"Regular", "Prospect", "One Time", "Inactive", "Other", "Hidden"})
        Me.ComboBoxGiverType.Location = New System.Drawing.Point(196, 26)
        Me.ComboBoxGiverType.Name = "ComboBoxGiverType"
        Me.ComboBoxGiverType.Size = New System.Drawing.Size(71, 21)
        Me.ComboBoxGiverType.TabIndex = 45
        Me.ComboBoxGiverType.Text = "Regular"
        '
        'ComboBoxPhone2
        '
        Me.ComboBoxPhone2.FormattingEnabled = True
        Me.ComboBoxPhone2.Items.AddRange(New Object() {"Cell Phone", "Home Phone", "Work Phone", "His Work Ph", "Her Work Ph", "His Cell Ph", "Her Cell Ph", "Contact Ph", "Church Ph", "His Car Phone", "Her Car Phone", "Fax", "Pager"})
        Me.ComboBoxPhone2.Location = New System.Drawing.Point(8, 189)
        Me.ComboBoxPhone2.Name = "ComboBoxPhone2"
        Me.ComboBoxPhone2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBoxPhone2.Size = New System.Drawing.Size(103, 21)
        Me.ComboBoxPhone2.TabIndex = 84
        Me.ComboBoxPhone2.Tag = "2"
        '
        'ComboBoxPhone1
        '
        Me.ComboBoxPhone1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxPhone1.FormattingEnabled = True
        Me.ComboBoxPhone1.Items.AddRange(New Object() {"Home Phone", "Work Phone", "His Work Ph", "Her Work Ph", "Cell Phone", "His Cell Ph", "Her Cell Ph", "Contact Ph", "Church Ph", "His Car Phone", "Her Car Phone", "Fax", "Pager"})
        Me.ComboBoxPhone1.Location = New System.Drawing.Point(8, 165)
        Me.ComboBoxPhone1.Name = "ComboBoxPhone1"
        Me.ComboBoxPhone1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBoxPhone1.Size = New System.Drawing.Size(103, 21)
        Me.ComboBoxPhone1.TabIndex = 83
        Me.ComboBoxPhone1.Tag = "2"
        '
        'MemoEditNotes
        '
        Me.MemoEditNotes.Location = New System.Drawing.Point(118, 265)
        Me.MemoEditNotes.Name = "MemoEditNotes"
        Me.MemoEditNotes.Size = New System.Drawing.Size(258, 51)
        Me.MemoEditNotes.TabIndex = 74
        '
        'DontPrintDonationRptCheckEdit
        '
        Me.DontPrintDonationRptCheckEdit.Location = New System.Drawing.Point(222, 180)
        Me.DontPrintDonationRptCheckEdit.Name = "DontPrintDonationRptCheckEdit"
        Me.DontPrintDonationRptCheckEdit.Properties.Caption = "Dont Print Donation Rpt"
        Me.DontPrintDonationRptCheckEdit.Size = New System.Drawing.Size(154, 19)
        Me.DontPrintDonationRptCheckEdit.TabIndex = 70
        '
        'DontPrintLabelCheckEdit
        '
        Me.DontPrintLabelCheckEdit.Location = New System.Drawing.Point(222, 163)
        Me.DontPrintLabelCheckEdit.Name = "DontPrintLabelCheckEdit"
        Me.DontPrintLabelCheckEdit.Properties.Caption = "Don't Print Label"
        Me.DontPrintLabelCheckEdit.Size = New System.Drawing.Size(154, 19)
        Me.DontPrintLabelCheckEdit.TabIndex = 69
        '
        'SendReportsViaEMailCheckEdit
        '
        Me.SendReportsViaEMailCheckEdit.Location = New System.Drawing.Point(222, 198)
        Me.SendReportsViaEMailCheckEdit.Name = "SendReportsViaEMailCheckEdit"
        Me.SendReportsViaEMailCheckEdit.Properties.Caption = "Send Reports Via EMail"
        Me.SendReportsViaEMailCheckEdit.Size = New System.Drawing.Size(154, 19)
        Me.SendReportsViaEMailCheckEdit.TabIndex = 71
        '
        'EmailTextEdit
        '
        Me.EmailTextEdit.EnterMoveNextControl = True
        Me.EmailTextEdit.Location = New System.Drawing.Point(118, 242)
        Me.EmailTextEdit.Name = "EmailTextEdit"
        Me.EmailTextEdit.Properties.MaxLength = 50
        Me.EmailTextEdit.Size = New System.Drawing.Size(259, 20)
        Me.EmailTextEdit.TabIndex = 73
        '
        'MailList4CheckEdit
        '
        Me.MailList4CheckEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.MailList4CheckEdit.Location = New System.Drawing.Point(354, 30)
        Me.MailList4CheckEdit.Name = "MailList4CheckEdit"
        Me.MailList4CheckEdit.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MailList4CheckEdit.Properties.Appearance.Options.UseBackColor = True
        Me.MailList4CheckEdit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Yellow
        Me.MailList4CheckEdit.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.Yellow
        Me.MailList4CheckEdit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MailList4CheckEdit.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MailList4CheckEdit.Properties.Caption = ""
        Me.MailList4CheckEdit.Properties.FullFocusRect = True
        Me.MailList4CheckEdit.Size = New System.Drawing.Size(18, 19)
        Me.MailList4CheckEdit.TabIndex = 52
        '
        'MailList3CheckEdit
        '
        Me.MailList3CheckEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.MailList3CheckEdit.Location = New System.Drawing.Point(328, 30)
        Me.MailList3CheckEdit.Name = "MailList3CheckEdit"
        Me.MailList3CheckEdit.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MailList3CheckEdit.Properties.Appearance.Options.UseBackColor = True
        Me.MailList3CheckEdit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Yellow
        Me.MailList3CheckEdit.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.Yellow
        Me.MailList3CheckEdit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MailList3CheckEdit.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MailList3CheckEdit.Properties.Caption = ""
        Me.MailList3CheckEdit.Properties.FullFocusRect = True
        Me.MailList3CheckEdit.Size = New System.Drawing.Size(21, 19)
        Me.MailList3CheckEdit.TabIndex = 50
        '
        'MailList2CheckEdit
        '
        Me.MailList2CheckEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.MailList2CheckEdit.Location = New System.Drawing.Point(300, 30)
        Me.MailList2CheckEdit.Name = "MailList2CheckEdit"
        Me.MailList2CheckEdit.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MailList2CheckEdit.Properties.Appearance.Options.UseBackColor = True
        Me.MailList2CheckEdit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Yellow
        Me.MailList2CheckEdit.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.Yellow
        Me.MailList2CheckEdit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MailList2CheckEdit.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MailList2CheckEdit.Properties.Caption = ""
        Me.MailList2CheckEdit.Properties.FullFocusRect = True
        Me.MailList2CheckEdit.Size = New System.Drawing.Size(21, 19)
        Me.MailList2CheckEdit.TabIndex = 48
        '
        'MailList1CheckEdit
        '
        Me.MailList1CheckEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.MailList1CheckEdit.Location = New System.Drawing.Point(273, 30)
        Me.MailList1CheckEdit.Name = "MailList1CheckEdit"
        Me.MailList1CheckEdit.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MailList1CheckEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailList1CheckEdit.Properties.Appearance.Options.UseBackColor = True
        Me.MailList1CheckEdit.Properties.Appearance.Options.UseFont = True
        Me.MailList1CheckEdit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.Yellow
        Me.MailList1CheckEdit.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.Yellow
        Me.MailList1CheckEdit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MailList1CheckEdit.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.MailList1CheckEdit.Properties.Caption = ""
        Me.MailList1CheckEdit.Properties.FullFocusRect = True
        Me.MailList1CheckEdit.Size = New System.Drawing.Size(20, 19)
        Me.MailList1CheckEdit.TabIndex = 47
        '
        'SalutationTextEdit
        '
        Me.SalutationTextEdit.EnterMoveNextControl = True
        Me.SalutationTextEdit.Location = New System.Drawing.Point(118, 220)
        Me.SalutationTextEdit.Name = "SalutationTextEdit"
        Me.SalutationTextEdit.Properties.MaxLength = 50
        Me.SalutationTextEdit.Size = New System.Drawing.Size(259, 20)
        Me.SalutationTextEdit.TabIndex = 72
        '
        'Phone2TextEdit
        '
        Me.Phone2TextEdit.EnterMoveNextControl = True
        Me.Phone2TextEdit.Location = New System.Drawing.Point(117, 189)
        Me.Phone2TextEdit.Name = "Phone2TextEdit"
        Me.Phone2TextEdit.Properties.MaxLength = 50
        Me.Phone2TextEdit.Size = New System.Drawing.Size(100, 20)
        Me.Phone2TextEdit.TabIndex = 66
        '
        'Phone1TextEdit
        '
        Me.Phone1TextEdit.EnterMoveNextControl = True
        Me.Phone1TextEdit.Location = New System.Drawing.Point(117, 166)
        Me.Phone1TextEdit.Name = "Phone1TextEdit"
        Me.Phone1TextEdit.Properties.MaxLength = 50
        Me.Phone1TextEdit.Size = New System.Drawing.Size(99, 20)
        Me.Phone1TextEdit.TabIndex = 64
        '
        'CountryTextEdit
        '
        Me.CountryTextEdit.EnterMoveNextControl = True
        Me.CountryTextEdit.Location = New System.Drawing.Point(117, 139)
        Me.CountryTextEdit.Name = "CountryTextEdit"
        Me.CountryTextEdit.Properties.MaxLength = 50
        Me.CountryTextEdit.Size = New System.Drawing.Size(259, 20)
        Me.CountryTextEdit.TabIndex = 62
        '
        'ZipTextEdit
        '
        Me.ZipTextEdit.EditValue = ""
        Me.ZipTextEdit.EnterMoveNextControl = True
        Me.ZipTextEdit.Location = New System.Drawing.Point(273, 116)
        Me.ZipTextEdit.Name = "ZipTextEdit"
        Me.ZipTextEdit.Properties.MaxLength = 10
        Me.ZipTextEdit.Size = New System.Drawing.Size(103, 20)
        Me.ZipTextEdit.TabIndex = 60
        '
        'StateTextEdit
        '
        Me.StateTextEdit.EditValue = ""
        Me.StateTextEdit.EnterMoveNextControl = True
        Me.StateTextEdit.Location = New System.Drawing.Point(235, 116)
        Me.StateTextEdit.Name = "StateTextEdit"
        Me.StateTextEdit.Properties.Mask.EditMask = ">LL<"
        Me.StateTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.StateTextEdit.Properties.MaxLength = 2
        Me.StateTextEdit.Size = New System.Drawing.Size(32, 20)
        Me.StateTextEdit.TabIndex = 59
        '
        'CityLabel
        '
        Me.CityLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CityLabel.Location = New System.Drawing.Point(32, 115)
        Me.CityLabel.Name = "CityLabel"
        Me.CityLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CityLabel.Size = New System.Drawing.Size(81, 20)
        Me.CityLabel.TabIndex = 51
        Me.CityLabel.Text = "City-St-Zip:"
        Me.CityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CityTextEdit
        '
        Me.CityTextEdit.EditValue = ""
        Me.CityTextEdit.EnterMoveNextControl = True
        Me.CityTextEdit.Location = New System.Drawing.Point(117, 116)
        Me.CityTextEdit.Name = "CityTextEdit"
        Me.CityTextEdit.Properties.MaxLength = 50
        Me.CityTextEdit.Size = New System.Drawing.Size(112, 20)
        Me.CityTextEdit.TabIndex = 58
        '
        'AddressTextEdit
        '
        Me.AddressTextEdit.EnterMoveNextControl = True
        Me.AddressTextEdit.Location = New System.Drawing.Point(117, 95)
        Me.AddressTextEdit.Name = "AddressTextEdit"
        Me.AddressTextEdit.Properties.MaxLength = 50
        Me.AddressTextEdit.Size = New System.Drawing.Size(259, 20)
        Me.AddressTextEdit.TabIndex = 56
        '
        'MiscInfoTextEdit
        '
        Me.MiscInfoTextEdit.EnterMoveNextControl = True
        Me.MiscInfoTextEdit.Location = New System.Drawing.Point(117, 74)
        Me.MiscInfoTextEdit.Name = "MiscInfoTextEdit"
        Me.MiscInfoTextEdit.Properties.MaxLength = 50
        Me.MiscInfoTextEdit.Size = New System.Drawing.Size(259, 20)
        Me.MiscInfoTextEdit.TabIndex = 55
        '
        'LabelNameTextEdit
        '
        Me.LabelNameTextEdit.EnterMoveNextControl = True
        Me.LabelNameTextEdit.Location = New System.Drawing.Point(117, 53)
        Me.LabelNameTextEdit.Name = "LabelNameTextEdit"
        Me.LabelNameTextEdit.Properties.MaxLength = 50
        Me.LabelNameTextEdit.Size = New System.Drawing.Size(259, 20)
        Me.LabelNameTextEdit.TabIndex = 53
        '
        'EnvelopeSpinEdit
        '
        Me.EnvelopeSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EnvelopeSpinEdit.EnterMoveNextControl = True
        Me.EnvelopeSpinEdit.Location = New System.Drawing.Point(118, 27)
        Me.EnvelopeSpinEdit.Name = "EnvelopeSpinEdit"
        Me.EnvelopeSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EnvelopeSpinEdit.Properties.DisplayFormat.FormatString = "n0"
        Me.EnvelopeSpinEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.EnvelopeSpinEdit.Properties.EditFormat.FormatString = "n0"
        Me.EnvelopeSpinEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.EnvelopeSpinEdit.Properties.IsFloatValue = False
        Me.EnvelopeSpinEdit.Properties.Mask.EditMask = "n0"
        Me.EnvelopeSpinEdit.Size = New System.Drawing.Size(74, 20)
        Me.EnvelopeSpinEdit.TabIndex = 43
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 344)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(390, 35)
        Me.Panel1.TabIndex = 79
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(7, 4)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(109, 23)
        Me.ButtonSave.TabIndex = 0
        Me.ButtonSave.Text = "&Save and Exit"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'Zip2CityTableAdapter
        '
        Me.Zip2CityTableAdapter.ClearBeforeFill = True
        '
        'ButtonFind
        '
        Me.ButtonFind.Location = New System.Drawing.Point(7, 115)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.Size = New System.Drawing.Size(40, 21)
        Me.ButtonFind.TabIndex = 80
        Me.ButtonFind.Text = "Find"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'DateEditAppendDt
        '
        Me.DateEditAppendDt.EditValue = New Date(CType(0, Long))
        Me.DateEditAppendDt.EnterMoveNextControl = True
        Me.DateEditAppendDt.Location = New System.Drawing.Point(117, 320)
        Me.DateEditAppendDt.Name = "DateEditAppendDt"
        Me.DateEditAppendDt.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateEditAppendDt.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.DateEditAppendDt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEditAppendDt.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEditAppendDt.Size = New System.Drawing.Size(84, 20)
        Me.DateEditAppendDt.TabIndex = 85
        '
        'MailList1Label
        '
        Me.MailList1Label.AutoSize = True
        Me.MailList1Label.Location = New System.Drawing.Point(281, 9)
        Me.MailList1Label.Name = "MailList1Label"
        Me.MailList1Label.Size = New System.Drawing.Size(80, 13)
        Me.MailList1Label.TabIndex = 83
        Me.MailList1Label.Text = "Mail Lists   1 - 4"
        '
        'garvanexFormNewName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 379)
        Me.Controls.Add(Me.MailList1Label)
        Me.Controls.Add(Me.DateEditAppendDt)
        Me.Controls.Add(LabelDateAdded)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelPhone2Name)
        Me.Controls.Add(Me.LabelPhone1Name)
        Me.Controls.Add(LabelGiverType)
        Me.Controls.Add(Me.ComboBoxGiverType)
        Me.Controls.Add(Me.ComboBoxPhone2)
        Me.Controls.Add(Me.ComboBoxPhone1)
        Me.Controls.Add(Me.MemoEditNotes)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.DontPrintDonationRptCheckEdit)
        Me.Controls.Add(Me.DontPrintLabelCheckEdit)
        Me.Controls.Add(Me.SendReportsViaEMailCheckEdit)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextEdit)
        Me.Controls.Add(Me.MailList4CheckEdit)
        Me.Controls.Add(Me.MailList3CheckEdit)
        Me.Controls.Add(Me.MailList2CheckEdit)
        Me.Controls.Add(Me.MailList1CheckEdit)
        Me.Controls.Add(SalutationLabel)
        Me.Controls.Add(Me.SalutationTextEdit)
        Me.Controls.Add(Me.Phone2TextEdit)
        Me.Controls.Add(Me.Phone1TextEdit)
        Me.Controls.Add(CountryLabel)
        Me.Controls.Add(Me.CountryTextEdit)
        Me.Controls.Add(Me.ZipTextEdit)
        Me.Controls.Add(Me.StateTextEdit)
        Me.Controls.Add(Me.CityLabel)
        Me.Controls.Add(Me.CityTextEdit)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.AddressTextEdit)
        Me.Controls.Add(MiscInfoLabel)
        Me.Controls.Add(Me.MiscInfoTextEdit)
        Me.Controls.Add(LabelNameLabel)
        Me.Controls.Add(Me.LabelNameTextEdit)
        Me.Controls.Add(EnvelopeLabel)
        Me.Controls.Add(Me.EnvelopeSpinEdit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "garvanexFormNewName"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Name"
        CType(Me.Zip2CityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetZip2CitySQLite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DontPrintDonationRptCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DontPrintLabelCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SendReportsViaEMailCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailList4CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailList3CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailList2CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailList1CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalutationTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phone2TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phone1TextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZipTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MiscInfoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnvelopeSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DateEditAppendDt.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditAppendDt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelPhone2Name As System.Windows.Forms.Label
    Friend WithEvents LabelPhone1Name As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGiverType As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPhone2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPhone1 As System.Windows.Forms.ComboBox
    Friend WithEvents MemoEditNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DontPrintDonationRptCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DontPrintLabelCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SendReportsViaEMailCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents EmailTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MailList4CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MailList3CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MailList2CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MailList1CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SalutationTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Phone2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Phone1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CountryTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents AddressTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MiscInfoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelNameTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EnvelopeSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents DataSetZip2CitySQLite As Tithe.DataSetZip2CitySQLite
    Friend WithEvents Zip2CityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Zip2CityTableAdapter As Tithe.DataSetZip2CitySQLiteTableAdapters.Zip2CityTableAdapter
    Friend WithEvents ButtonFind As System.Windows.Forms.Button
    Friend WithEvents ZipTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents StateTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CityTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DateEditAppendDt As DevExpress.XtraEditors.DateEdit
    Friend WithEvents MailList1Label As System.Windows.Forms.Label
End Class
