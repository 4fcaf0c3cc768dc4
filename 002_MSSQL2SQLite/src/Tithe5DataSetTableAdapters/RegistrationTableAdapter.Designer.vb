Namespace Tithe5DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class RegistrationTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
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
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Registration"
            tableMapping.ColumnMappings.Add("RegistrationID", "RegistrationID")
            tableMapping.ColumnMappings.Add("RegisterName", "RegisterName")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("Zip", "Zip")
            tableMapping.ColumnMappings.Add("Country", "Country")
            tableMapping.ColumnMappings.Add("Phone", "Phone")
            tableMapping.ColumnMappings.Add("ContactName", "ContactName")
            tableMapping.ColumnMappings.Add("ContactAddress", "ContactAddress")
            tableMapping.ColumnMappings.Add("ContactCity", "ContactCity")
            tableMapping.ColumnMappings.Add("ContactState", "ContactState")
            tableMapping.ColumnMappings.Add("ContactZip", "ContactZip")
            tableMapping.ColumnMappings.Add("ContactCountry", "ContactCountry")
            tableMapping.ColumnMappings.Add("ContactPhone", "ContactPhone")
            tableMapping.ColumnMappings.Add("ContactEmail", "ContactEmail")
            tableMapping.ColumnMappings.Add("RegisteredCode", "RegisteredCode")
            tableMapping.ColumnMappings.Add("Installed", "Installed")
            tableMapping.ColumnMappings.Add("Comment", "Comment")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Registration] WHERE (([RegistrationID] = @Original_Registratio"& _ 
                "nID) AND ((@IsNull_RegisterName = 1 AND [RegisterName] IS NULL) OR ([RegisterNam"& _ 
                "e] = @Original_RegisterName)) AND ((@IsNull_Address = 1 AND [Address] IS NULL) O"& _ 
                "R ([Address] = @Original_Address)) AND ((@IsNull_City = 1 AND [City] IS NULL) OR"& _ 
                " ([City] = @Original_City)) AND ((@IsNull_State = 1 AND [State] IS NULL) OR ([St"& _ 
                "ate] = @Original_State)) AND ((@IsNull_Zip = 1 AND [Zip] IS NULL) OR ([Zip] = @O"& _ 
                "riginal_Zip)) AND ((@IsNull_Country = 1 AND [Country] IS NULL) OR ([Country] = @"& _ 
                "Original_Country)) AND ((@IsNull_Phone = 1 AND [Phone] IS NULL) OR ([Phone] = @O"& _ 
                "riginal_Phone)) AND ((@IsNull_ContactName = 1 AND [ContactName] IS NULL) OR ([Co"& _ 
                "ntactName] = @Original_ContactName)) AND ((@IsNull_ContactAddress = 1 AND [Conta"& _ 
                "ctAddress] IS NULL) OR ([ContactAddress] = @Original_ContactAddress)) AND ((@IsN"& _ 
                "ull_ContactCity = 1 AND [ContactCity] IS NULL) OR ([ContactCity] = @Original_Con"& _ 
                "tactCity)) AND ((@IsNull_ContactState = 1 AND [ContactState] IS NULL) OR ([Conta"& _ 
                "ctState] = @Original_ContactState)) AND ((@IsNull_ContactZip = 1 AND [ContactZip"& _ 
                "] IS NULL) OR ([ContactZip] = @Original_ContactZip)) AND ((@IsNull_ContactCountry"& _ 
                " = 1 AND [ContactCountry] IS NULL) OR ([ContactCountry] = @Original_ContactCount"& _ 
                "ry)) AND ((@IsNull_ContactPhone = 1 AND [ContactPhone] IS NULL) OR ([ContactPhon"& _ 
                "e] = @Original_ContactPhone)) AND ((@IsNull_ContactEmail = 1 AND [ContactEmail] I"& _ 
                "S NULL) OR ([ContactEmail] = @Original_ContactEmail)) AND ((@IsNull_RegisteredCo"& _ 
                "de = 1 AND [RegisteredCode] IS NULL) OR ([RegisteredCode] = @Original_Registered"& _ 
                "Code)) AND ((@IsNull_Installed = 1 AND [Installed] IS NULL) OR ([Installed] = @O"& _ 
                "riginal_Installed)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_RegistrationID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegistrationID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_RegisterName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_RegisterName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_Address", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_City", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_City", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_State", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_State", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_Zip", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zip", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_Zip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_Country", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Country", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_Country", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Country", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_Phone", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactAddress", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactAddress", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactAddress", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactCity", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCity", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactCity", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCity", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactState", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactState", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactState", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactState", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactZip", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactZip", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactZip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactZip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactCountry", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCountry", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactCountry", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCountry", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactPhone", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactPhone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactEmail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactEmail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactEmail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactEmail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_RegisteredCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisteredCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_RegisteredCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisteredCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_Installed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Installed", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.DeleteCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_Installed", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Installed", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Registration] ([RegisterName], [Address], [City], [State], [Zi"& _ 
                "p], [Country], [Phone], [ContactName], [ContactAddress], [ContactCity], [Contact"& _ 
                "State], [ContactZip], [ContactCountry], [ContactPhone], [ContactEmail], [Registe"& _ 
                "redCode], [Installed], [Comment]) VALUES (@RegisterName, @Address, @City, @State"& _ 
                ", @Zip, @Country, @Phone, @ContactName, @ContactAddress, @ContactCity, @ContactS"& _ 
                "tate, @ContactZip, @ContactCountry, @ContactPhone, @ContactEmail, @RegisteredCod"& _ 
                "e, @Installed, @Comment);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT RegistrationID, RegisterName, Address, City, State, Zip, Country, Phone, "& _ 
                "ContactName, ContactAddress, ContactCity, ContactState, ContactZip, ContactCountr"& _ 
                "y, ContactPhone, ContactEmail, RegisteredCode, Installed, Comment FROM Registrati"& _ 
                "on WHERE (RegistrationID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@RegisterName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@City", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@State", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Zip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Country", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Country", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactCity", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactState", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactState", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactZip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactZip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactCountry", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCountry", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactPhone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactEmail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactEmail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@RegisteredCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisteredCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Installed", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Installed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.InsertCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Registration] SET [RegisterName] = @RegisterName, [Address] = @Addr"& _ 
                "ess, [City] = @City, [State] = @State, [Zip] = @Zip, [Country] = @Country, [Phon"& _ 
                "e] = @Phone, [ContactName] = @ContactName, [ContactAddress] = @ContactAddress, ["& _ 
                "ContactCity] = @ContactCity, [ContactState] = @ContactState, [ContactZip] = @Con"& _ 
                "tactZip, [ContactCountry] = @ContactCountry, [ContactPhone] = @ContactPhone, [Con"& _ 
                "tactEmail] = @ContactEmail, [RegisteredCode] = @RegisteredCode, [Installed] = @I"& _ 
                "nstalled, [Comment] = @Comment WHERE (([RegistrationID] = @Original_Registration"& _ 
                "ID) AND ((@IsNull_RegisterName = 1 AND [RegisterName] IS NULL) OR ([RegisterName"& _ 
                "] = @Original_RegisterName)) AND ((@IsNull_Address = 1 AND [Address] IS NULL) OR"& _ 
                " ([Address] = @Original_Address)) AND ((@IsNull_City = 1 AND [City] IS NULL) OR "& _ 
                "([City] = @Original_City)) AND ((@IsNull_State = 1 AND [State] IS NULL) OR ([Stat"& _ 
                "e] = @Original_State)) AND ((@IsNull_Zip = 1 AND [Zip] IS NULL) OR ([Zip] = @Ori"& _ 
                "ginal_Zip)) AND ((@IsNull_Country = 1 AND [Country] IS NULL) OR ([Country] = @Or"& _ 
                "iginal_Country)) AND ((@IsNull_Phone = 1 AND [Phone] IS NULL) OR ([Phone] = @Ori"& _ 
                "ginal_Phone)) AND ((@IsNull_ContactName = 1 AND [ContactName] IS NULL) OR ([Cont"& _ 
                "actName] = @Original_ContactName)) AND ((@IsNull_ContactAddress = 1 AND [Contact"& _ 
                "Address] IS NULL) OR ([ContactAddress] = @Original_ContactAddress)) AND ((@IsNull"& _ 
                "_ContactCity = 1 AND [ContactCity] IS NULL) OR ([ContactCity] = @Original_Contac"& _ 
                "tCity)) AND ((@IsNull_ContactState = 1 AND [ContactState] IS NULL) OR ([ContactS"& _ 
                "tate] = @Original_ContactState)) AND ((@IsNull_ContactZip = 1 AND [ContactZip] I"& _ 
                "S NULL) OR ([ContactZip] = @Original_ContactZip)) AND ((@IsNull_ContactCountry ="& _ 
                " 1 AND [ContactCountry] IS NULL) OR ([ContactCountry] = @Original_ContactCountry)"& _ 
                ") AND ((@IsNull_ContactPhone = 1 AND [ContactPhone] IS NULL) OR ([ContactPhone] "& _ 
                "= @Original_ContactPhone)) AND ((@IsNull_ContactEmail = 1 AND [ContactEmail] IS "& _ 
                "NULL) OR ([ContactEmail] = @Original_ContactEmail)) AND ((@IsNull_RegisteredCode "& _ 
                "= 1 AND [RegisteredCode] IS NULL) OR ([RegisteredCode] = @Original_RegisteredCod"& _ 
                "e)) AND ((@IsNull_Installed = 1 AND [Installed] IS NULL) OR ([Installed] = @Orig"& _ 
                "inal_Installed)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT RegistrationID, RegisterName, Address, Cit"& _ 
                "y, State, Zip, Country, Phone, ContactName, ContactAddress, ContactCity, ContactS"& _ 
                "tate, ContactZip, ContactCountry, ContactPhone, ContactEmail, RegisteredCode, In"& _ 
                "stalled, Comment FROM Registration WHERE (RegistrationID = @RegistrationID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@RegisterName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@City", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@State", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Zip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Country", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Country", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactAddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactCity", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCity", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactState", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactState", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactZip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactZip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactCountry", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCountry", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactPhone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@ContactEmail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactEmail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@RegisteredCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisteredCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Installed", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Installed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Comment", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_RegistrationID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegistrationID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_RegisterName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_RegisterName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisterName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_Address", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_City", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_City", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "City", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_State", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_State", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "State", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_Zip", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zip", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_Zip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_Country", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Country", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_Country", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Country", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_Phone", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactAddress", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactAddress", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactAddress", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactAddress", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactCity", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCity", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactCity", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCity", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactState", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactState", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactState", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactState", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactZip", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactZip", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactZip", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactZip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactCountry", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCountry", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactCountry", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactCountry", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactPhone", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactPhone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactPhone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_ContactEmail", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactEmail", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_ContactEmail", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactEmail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_RegisteredCode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisteredCode", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_RegisteredCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegisteredCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@IsNull_Installed", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Installed", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@Original_Installed", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Installed", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", "")))
            Me._adapter.UpdateCommand.Parameters.Add((New Global.System.Data.SqlClient.SqlParameter("@RegistrationID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "RegistrationID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", "")))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Tithe5ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT RegistrationID, RegisterName, Address, City, State, Zip, Country, Phone, C"& _ 
                "ontactName, ContactAddress, ContactCity, ContactState, ContactZip, ContactCountry"& _ 
                ", ContactPhone, ContactEmail, RegisteredCode, Installed, Comment FROM dbo.Regist"& _ 
                "ration"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Tithe5DataSet.RegistrationDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As Tithe5DataSet.RegistrationDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Tithe5DataSet.RegistrationDataTable = New Tithe5DataSet.RegistrationDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Tithe5DataSet.RegistrationDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Tithe5DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Registration")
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
        Public Overloads Overridable Function Delete(ByVal Original_RegistrationID As Long, ByVal Original_RegisterName As String, ByVal Original_Address As String, ByVal Original_City As String, ByVal Original_State As String, ByVal Original_Zip As String, ByVal Original_Country As String, ByVal Original_Phone As String, ByVal Original_ContactName As String, ByVal Original_ContactAddress As String, ByVal Original_ContactCity As String, ByVal Original_ContactState As String, ByVal Original_ContactZip As String, ByVal Original_ContactCountry As String, ByVal Original_ContactPhone As String, ByVal Original_ContactEmail As String, ByVal Original_RegisteredCode As String, ByVal Original_Installed As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_RegistrationID,Long)
            If (Original_RegisterName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_RegisterName,String)
            End If
            If (Original_Address Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Address,String)
            End If
            If (Original_City Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_City,String)
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_State,String)
            End If
            If (Original_Zip Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Zip,String)
            End If
            If (Original_Country Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Country,String)
            End If
            If (Original_Phone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Phone,String)
            End If
            If (Original_ContactName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_ContactName,String)
            End If
            If (Original_ContactAddress Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_ContactAddress,String)
            End If
            If (Original_ContactCity Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_ContactCity,String)
            End If
            If (Original_ContactState Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_ContactState,String)
            End If
            If (Original_ContactZip Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_ContactZip,String)
            End If
            If (Original_ContactCountry Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_ContactCountry,String)
            End If
            If (Original_ContactPhone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_ContactPhone,String)
            End If
            If (Original_ContactEmail Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_ContactEmail,String)
            End If
            If (Original_RegisteredCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_RegisteredCode,String)
            End If
            If (Original_Installed.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Installed.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal RegisterName As String, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal Phone As String, ByVal ContactName As String, ByVal ContactAddress As String, ByVal ContactCity As String, ByVal ContactState As String, ByVal ContactZip As String, ByVal ContactCountry As String, ByVal ContactPhone As String, ByVal ContactEmail As String, ByVal RegisteredCode As String, ByVal Installed As Global.System.Nullable(Of Date), ByVal Comment As String) As Integer
            If (RegisterName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(RegisterName,String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Address,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(State,String)
            End If
            If (Zip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Zip,String)
            End If
            If (Country Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Country,String)
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Phone,String)
            End If
            If (ContactName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ContactName,String)
            End If
            If (ContactAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ContactAddress,String)
            End If
            If (ContactCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ContactCity,String)
            End If
            If (ContactState Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ContactState,String)
            End If
            If (ContactZip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ContactZip,String)
            End If
            If (ContactCountry Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ContactCountry,String)
            End If
            If (ContactPhone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ContactPhone,String)
            End If
            If (ContactEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ContactEmail,String)
            End If
            If (RegisteredCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(RegisteredCode,String)
            End If
            If (Installed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Installed.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Comment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Comment,String)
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
        Public Overloads Overridable Function Update(ByVal RegisterName As String, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal Phone As String, ByVal ContactName As String, ByVal ContactAddress As String, ByVal ContactCity As String, ByVal ContactState As String, ByVal ContactZip As String, ByVal ContactCountry As String, ByVal ContactPhone As String, ByVal ContactEmail As String, ByVal RegisteredCode As String, ByVal Installed As Global.System.Nullable(Of Date), ByVal Comment As String, ByVal Original_RegistrationID As Long, ByVal Original_RegisterName As String, ByVal Original_Address As String, ByVal Original_City As String, ByVal Original_State As String, ByVal Original_Zip As String, ByVal Original_Country As String, ByVal Original_Phone As String, ByVal Original_ContactName As String, ByVal Original_ContactAddress As String, ByVal Original_ContactCity As String, ByVal Original_ContactState As String, ByVal Original_ContactZip As String, ByVal Original_ContactCountry As String, ByVal Original_ContactPhone As String, ByVal Original_ContactEmail As String, ByVal Original_RegisteredCode As String, ByVal Original_Installed As Global.System.Nullable(Of Date), ByVal RegistrationID As Long) As Integer
            If (RegisterName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(RegisterName,String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Address,String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(State,String)
            End If
            If (Zip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Zip,String)
            End If
            If (Country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Country,String)
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Phone,String)
            End If
            If (ContactName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ContactName,String)
            End If
            If (ContactAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ContactAddress,String)
            End If
            If (ContactCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ContactCity,String)
            End If
            If (ContactState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ContactState,String)
            End If
            If (ContactZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ContactZip,String)
            End If
            If (ContactCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ContactCountry,String)
            End If
            If (ContactPhone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ContactPhone,String)
            End If
            If (ContactEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ContactEmail,String)
            End If
            If (RegisteredCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(RegisteredCode,String)
            End If
            If (Installed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Installed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Comment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Comment,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_RegistrationID,Long)
            If (Original_RegisterName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_RegisterName,String)
            End If
            If (Original_Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Address,String)
            End If
            If (Original_City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_City,String)
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_State,String)
            End If
            If (Original_Zip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Zip,String)
            End If
            If (Original_Country Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Country,String)
            End If
            If (Original_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Phone,String)
            End If
            If (Original_ContactName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_ContactName,String)
            End If
            If (Original_ContactAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_ContactAddress,String)
            End If
            If (Original_ContactCity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_ContactCity,String)
            End If
            If (Original_ContactState Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_ContactState,String)
            End If
            If (Original_ContactZip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_ContactZip,String)
            End If
            If (Original_ContactCountry Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_ContactCountry,String)
            End If
            If (Original_ContactPhone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_ContactPhone,String)
            End If
            If (Original_ContactEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_ContactEmail,String)
            End If
            If (Original_RegisteredCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_RegisteredCode,String)
            End If
            If (Original_Installed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Installed.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(RegistrationID,Long)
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
        Public Overloads Overridable Function Update(ByVal RegisterName As String, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal Phone As String, ByVal ContactName As String, ByVal ContactAddress As String, ByVal ContactCity As String, ByVal ContactState As String, ByVal ContactZip As String, ByVal ContactCountry As String, ByVal ContactPhone As String, ByVal ContactEmail As String, ByVal RegisteredCode As String, ByVal Installed As Global.System.Nullable(Of Date), ByVal Comment As String, ByVal Original_RegistrationID As Long, ByVal Original_RegisterName As String, ByVal Original_Address As String, ByVal Original_City As String, ByVal Original_State As String, ByVal Original_Zip As String, ByVal Original_Country As String, ByVal Original_Phone As String, ByVal Original_ContactName As String, ByVal Original_ContactAddress As String, ByVal Original_ContactCity As String, ByVal Original_ContactState As String, ByVal Original_ContactZip As String, ByVal Original_ContactCountry As String, ByVal Original_ContactPhone As String, ByVal Original_ContactEmail As String, ByVal Original_RegisteredCode As String, ByVal Original_Installed As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(RegisterName, Address, City, State, Zip, Country, Phone, ContactName, ContactAddress, ContactCity, ContactState, ContactZip, ContactCountry, ContactPhone, ContactEmail, RegisteredCode, Installed, Comment, Original_RegistrationID, Original_RegisterName, Original_Address, Original_City, Original_State, Original_Zip, Original_Country, Original_Phone, Original_ContactName, Original_ContactAddress, Original_ContactCity, Original_ContactState, Original_ContactZip, Original_ContactCountry, Original_ContactPhone, Original_ContactEmail, Original_RegisteredCode, Original_Installed, Original_RegistrationID)
        End Function
    End Class
    
End Namespace
