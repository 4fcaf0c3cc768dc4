Option Strict Off
Option Explicit On

Partial Public Class Tithe5DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DefaultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefaultsRow)
        
        Private columnDefaultsID As Global.System.Data.DataColumn
        
        Private columnHeader1 As Global.System.Data.DataColumn
        
        Private columnHeader2 As Global.System.Data.DataColumn
        
        Private columnHeader3 As Global.System.Data.DataColumn
        
        Private columnHeader4 As Global.System.Data.DataColumn
        
        Private columnCanadian As Global.System.Data.DataColumn
        
        Private columnPledge As Global.System.Data.DataColumn
        
        Private columnCheckNumbers As Global.System.Data.DataColumn
        
        Private columnTithesNotes As Global.System.Data.DataColumn
        
        Private columnTitheStats As Global.System.Data.DataColumn
        
        Private columnMinAmtForReceipt As Global.System.Data.DataColumn
        
        Private columnLastSerialNum As Global.System.Data.DataColumn
        
        Private columnLastEnvNum As Global.System.Data.DataColumn
        
        Private columnDonationMsg As Global.System.Data.DataColumn
        
        Private columnReceiptMsg As Global.System.Data.DataColumn
        
        Private columnDonationBackColor As Global.System.Data.DataColumn
        
        Private columnPledgeBackColor As Global.System.Data.DataColumn
        
        Private columnFindByZipEnvPh As Global.System.Data.DataColumn
        
        Private columnMailList1ToolTip As Global.System.Data.DataColumn
        
        Private columnMailList2ToolTip As Global.System.Data.DataColumn
        
        Private columnMailList3ToolTip As Global.System.Data.DataColumn
        
        Private columnMailList4ToolTip As Global.System.Data.DataColumn
        
        Private columnEMailName As Global.System.Data.DataColumn
        
        Private columnEMailAddress As Global.System.Data.DataColumn
        
        Private columnSmtpServer As Global.System.Data.DataColumn
        
        Private columnSmtpUser As Global.System.Data.DataColumn
        
        Private columnSmtpPassword As Global.System.Data.DataColumn
        
        Private columnSmtpPort As Global.System.Data.DataColumn
        
        Private columnSmtpUseSPA As Global.System.Data.DataColumn
        
        Private columnSmtpUseSSL As Global.System.Data.DataColumn
        
        Private columnPW1 As Global.System.Data.DataColumn
        
        Private columnPW2 As Global.System.Data.DataColumn
        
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
            Me.columnMinAmtForReceipt = MyBase.Columns("MinAmtForReceipt")
            Me.columnLastSerialNum = MyBase.Columns("LastSerialNum")
            Me.columnLastEnvNum = MyBase.Columns("LastEnvNum")
            Me.columnDonationMsg = MyBase.Columns("DonationMsg")
            Me.columnReceiptMsg = MyBase.Columns("ReceiptMsg")
            Me.columnDonationBackColor = MyBase.Columns("DonationBackColor")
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
            Me.columnMinAmtForReceipt = New Global.System.Data.DataColumn("MinAmtForReceipt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAmtForReceipt)
            Me.columnLastSerialNum = New Global.System.Data.DataColumn("LastSerialNum", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastSerialNum)
            Me.columnLastEnvNum = New Global.System.Data.DataColumn("LastEnvNum", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastEnvNum)
            Me.columnDonationMsg = New Global.System.Data.DataColumn("DonationMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDonationMsg)
            Me.columnReceiptMsg = New Global.System.Data.DataColumn("ReceiptMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptMsg)
            Me.columnDonationBackColor = New Global.System.Data.DataColumn("DonationBackColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDonationBackColor)
            Me.columnPledgeBackColor = New Global.System.Data.DataColumn("PledgeBackColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnSmtpPort = New Global.System.Data.DataColumn("SmtpPort", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpPort)
            Me.columnSmtpUseSPA = New Global.System.Data.DataColumn("SmtpUseSPA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpUseSPA)
            Me.columnSmtpUseSSL = New Global.System.Data.DataColumn("SmtpUseSSL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpUseSSL)
            Me.columnPW1 = New Global.System.Data.DataColumn("PW1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPW1)
            Me.columnPW2 = New Global.System.Data.DataColumn("PW2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPW2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDefaultsID}, true))
            Me.columnDefaultsID.AutoIncrement = true
            Me.columnDefaultsID.AutoIncrementSeed = -1
            Me.columnDefaultsID.AutoIncrementStep = -1
            Me.columnDefaultsID.AllowDBNull = false
            Me.columnDefaultsID.ReadOnly = true
            Me.columnDefaultsID.Unique = true
            Me.columnHeader1.MaxLength = 50
            Me.columnHeader2.MaxLength = 50
            Me.columnHeader3.MaxLength = 50
            Me.columnHeader4.MaxLength = 50
            Me.columnDonationMsg.MaxLength = 2147483647
            Me.columnReceiptMsg.MaxLength = 2147483647
            Me.columnFindByZipEnvPh.MaxLength = 50
            Me.columnMailList1ToolTip.MaxLength = 50
            Me.columnMailList2ToolTip.MaxLength = 50
            Me.columnMailList3ToolTip.MaxLength = 50
            Me.columnMailList4ToolTip.MaxLength = 50
            Me.columnEMailName.MaxLength = 50
            Me.columnEMailAddress.MaxLength = 50
            Me.columnSmtpServer.MaxLength = 50
            Me.columnSmtpUser.MaxLength = 50
            Me.columnSmtpPassword.MaxLength = 50
            Me.columnPW1.MaxLength = 50
            Me.columnPW2.MaxLength = 50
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
            If (Not (Me.DefaultsRowChangedEvent) Is Nothing) Then
                RaiseEvent DefaultsRowChanged(Me, New DefaultsRowChangeEvent(CType(e.Row,DefaultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DefaultsRowChangingEvent) Is Nothing) Then
                RaiseEvent DefaultsRowChanging(Me, New DefaultsRowChangeEvent(CType(e.Row,DefaultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DefaultsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DefaultsRowDeleted(Me, New DefaultsRowChangeEvent(CType(e.Row,DefaultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DefaultsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DefaultsRowDeleting(Me, New DefaultsRowChangeEvent(CType(e.Row,DefaultsRow), e.Action))
            End If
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
            Dim ds As Tithe5DataSet = New Tithe5DataSet()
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
    Partial Public Class ListItemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListItemsRow)
        
        Private columnControlName As Global.System.Data.DataColumn
        
        Private columnListItemName As Global.System.Data.DataColumn
        
        Private columnListItemOrder As Global.System.Data.DataColumn
        
        Private columnListItemsID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListItems"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ControlNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ListItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListItemName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ListItemOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListItemOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ListItemsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListItemsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ListItemsRow
            Get
                Return CType(Me.Rows(index),ListItemsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ListItemsRowChanging As ListItemsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ListItemsRowChanged As ListItemsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ListItemsRowDeleting As ListItemsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ListItemsRowDeleted As ListItemsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddListItemsRow(ByVal row As ListItemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddListItemsRow(ByVal ControlName As String, ByVal ListItemName As String, ByVal ListItemOrder As Short) As ListItemsRow
            Dim rowListItemsRow As ListItemsRow = CType(Me.NewRow,ListItemsRow)
            Dim columnValuesArray() As Object = New Object() {ControlName, ListItemName, ListItemOrder, Nothing}
            rowListItemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListItemsRow)
            Return rowListItemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByListItemsID(ByVal ListItemsID As Long) As ListItemsRow
            Return CType(Me.Rows.Find(New Object() {ListItemsID}),ListItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListItemsDataTable = CType(MyBase.Clone,ListItemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListItemsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControlName = MyBase.Columns("ControlName")
            Me.columnListItemName = MyBase.Columns("ListItemName")
            Me.columnListItemOrder = MyBase.Columns("ListItemOrder")
            Me.columnListItemsID = MyBase.Columns("ListItemsID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControlName = New Global.System.Data.DataColumn("ControlName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlName)
            Me.columnListItemName = New Global.System.Data.DataColumn("ListItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListItemName)
            Me.columnListItemOrder = New Global.System.Data.DataColumn("ListItemOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListItemOrder)
            Me.columnListItemsID = New Global.System.Data.DataColumn("ListItemsID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListItemsID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnListItemsID}, true))
            Me.columnControlName.MaxLength = 2147483647
            Me.columnListItemName.MaxLength = 50
            Me.columnListItemsID.AutoIncrement = true
            Me.columnListItemsID.AutoIncrementSeed = -1
            Me.columnListItemsID.AutoIncrementStep = -1
            Me.columnListItemsID.AllowDBNull = false
            Me.columnListItemsID.ReadOnly = true
            Me.columnListItemsID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListItemsRow() As ListItemsRow
            Return CType(Me.NewRow,ListItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListItemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ListItemsRowChangedEvent) Is Nothing) Then
                RaiseEvent ListItemsRowChanged(Me, New ListItemsRowChangeEvent(CType(e.Row,ListItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ListItemsRowChangingEvent) Is Nothing) Then
                RaiseEvent ListItemsRowChanging(Me, New ListItemsRowChangeEvent(CType(e.Row,ListItemsRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
