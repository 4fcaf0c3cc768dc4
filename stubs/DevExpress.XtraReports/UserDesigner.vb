' Stand-in for DevExpress.XtraReports.UserDesigner, the end-user report designer (DevExpress v11.1),
' not the real product. XRDesignFormEx is a window whose XRDesignPanel shows the opened report's
' layout as editable XML (see ReportLayoutXml) beside the toolbox items the program adds. Its Save
' and Save As are sent as ReportCommand to every ICommandHandler the program registered; closing
' with unsaved changes asks whether to save and, on Yes, sends Save the same way.

Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing
Imports System.Drawing.Design
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.UserDesigner

    ''' <summary>
    ''' This stub's ReportCommand has only SaveFile and SaveFileAs, while the library's enum lists
    ''' many more designer commands, so handlers registered here are never asked about any other
    ''' command.
    ''' </summary>
    Public Enum ReportCommand
        SaveFile
        SaveFileAs
    End Enum

    Public Enum ReportState
        None
        Opened
        Changed
        Saved
    End Enum

    ''' <summary>Takes designer commands; registered with XRDesignPanel.AddCommandHandler.</summary>
    Public Interface ICommandHandler
        ''' <summary>True when this handler runs the command; useNextHandler False stops the handlers after it.</summary>
        Function CanHandleCommand(command As ReportCommand, ByRef useNextHandler As Boolean) As Boolean
        Sub HandleCommand(command As ReportCommand, args As Object())
    End Interface

    Public Class DesignerLoadedEventArgs
        Inherits EventArgs

        Public ReadOnly Property DesignerHost As IDesignerHost

        Public Sub New(designerHost As IDesignerHost)
            Me.DesignerHost = designerHost
        End Sub
    End Class

    Public Delegate Sub DesignerLoadedEventHandler(sender As Object, e As DesignerLoadedEventArgs)

    ''' <summary>The designer window: its DesignPanel fills it.</summary>
    Public Class XRDesignFormEx
        Inherits Form

        Public ReadOnly Property DesignPanel As XRDesignPanel

        Public Sub New()
            Text = "Report Designer"
            Size = New Size(900, 650)
            StartPosition = FormStartPosition.CenterScreen
            DesignPanel = New XRDesignPanel With {.Dock = DockStyle.Fill}
            Controls.Add(DesignPanel)
        End Sub

        Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
            If DesignPanel.ReportState = ReportState.Changed Then
                Select Case MessageBox.Show(Me, "The report has been changed. Do you want to save the changes?", Text, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    Case DialogResult.Yes
                        DesignPanel.ExecCommand(ReportCommand.SaveFile)
                        If DesignPanel.ReportState = ReportState.Changed Then e.Cancel = True
                    Case DialogResult.Cancel
                        e.Cancel = True
                End Select
            End If
            MyBase.OnFormClosing(e)
        End Sub
    End Class

    ''' <summary>The design surface: the report's layout as editable XML and the toolbox.</summary>
    Public Class XRDesignPanel
        Inherits UserControl

        Private ReadOnly _handlers As New List(Of ICommandHandler)
        Private ReadOnly _editor As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                                                      .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9.0!), .AcceptsTab = True}
        Private ReadOnly _toolboxList As New ListBox With {.Dock = DockStyle.Fill}
        Private ReadOnly _toolbox As New ToolboxItemsService()
        Private _surface As DesignSurface
        Private _loading As Boolean

        Public ReadOnly Property Report As XtraReport
        Public Property ReportState As ReportState

        ''' <summary>Raised by OpenReport once the designer host is ready; its IToolboxService takes toolbox items.</summary>
        Public Event DesignerHostLoaded As DesignerLoadedEventHandler

        Public Sub New()
            Dim tools As New ToolStrip With {.Dock = DockStyle.Top}
            tools.Items.Add(New ToolStripButton("Save", Nothing, Sub() ExecCommand(ReportCommand.SaveFile)))
            tools.Items.Add(New ToolStripButton("Save As...", Nothing, Sub() ExecCommand(ReportCommand.SaveFileAs)))
            Dim split As New SplitContainer With {.Dock = DockStyle.Fill, .SplitterDistance = 620}
            split.Panel1.Controls.Add(_editor)
            Dim toolboxTitle As New Label With {.Text = "Toolbox", .Dock = DockStyle.Top}
            split.Panel2.Controls.Add(_toolboxList)
            split.Panel2.Controls.Add(toolboxTitle)
            Controls.Add(split)
            Controls.Add(tools)
            AddHandler _editor.TextChanged, Sub()
                                                If Not _loading Then ReportState = ReportState.Changed
                                            End Sub
            AddHandler _toolbox.ItemsChanged, Sub() RefreshToolbox()
        End Sub

        Public Sub AddCommandHandler(handler As ICommandHandler)
            _handlers.Add(handler)
        End Sub

        ''' <summary>Shows the report's layout and raises DesignerHostLoaded.</summary>
        Public Sub OpenReport(report As XtraReport)
            _Report = report
            ShowLayout()
            ReportState = ReportState.Opened
            If _surface IsNot Nothing Then _surface.Dispose()
            _surface = New DesignSurface()
            Dim host As IDesignerHost = CType(_surface.GetService(GetType(IDesignerHost)), IDesignerHost)
            host.AddService(GetType(IToolboxService), _toolbox)
            RaiseEvent DesignerHostLoaded(Me, New DesignerLoadedEventArgs(host))
        End Sub

        Private Sub ShowLayout()
            Using ms As New MemoryStream()
                _Report.SaveLayout(ms)
                _loading = True
                _editor.Text = Encoding.UTF8.GetString(ms.ToArray()).Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf)
                _loading = False
            End Using
        End Sub

        Private Sub RefreshToolbox()
            _toolboxList.Items.Clear()
            For Each item As ToolboxItem In _toolbox.Items
                _toolboxList.Items.Add(item.DisplayName)
            Next
        End Sub

        ''' <summary>
        ''' Save and Save As: the edited XML becomes the panel's Report (keeping its data source), then
        ''' the command goes to the registered handlers in order until one says not to go on.
        ''' </summary>
        Friend Sub ExecCommand(command As ReportCommand)
            ' ExecCommand is Friend in this stub, so code outside this assembly cannot call it,
            ' unlike the library's XRDesignPanel, which exposes ExecCommand publicly.
            If _Report Is Nothing Then Return
            Try
                Using ms As New MemoryStream(Encoding.UTF8.GetBytes(_editor.Text))
                    Dim edited As XtraReport = XtraReport.FromStream(ms, True)
                    edited.DataSource = _Report.DataSource
                    If String.IsNullOrEmpty(edited.DataMember) Then edited.DataMember = _Report.DataMember
                    _Report = edited
                End Using
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, "Report Designer", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End Try
            ' If no registered handler takes the command, this stub saves nothing and the report
            ' stays Changed, whereas the library's panel falls back to its own built-in save
            ' handling.
            For Each handler As ICommandHandler In _handlers.ToArray()
                Dim useNextHandler As Boolean = True
                If handler.CanHandleCommand(command, useNextHandler) Then handler.HandleCommand(command, New Object() {})
                If Not useNextHandler Then Exit For
            Next
        End Sub
    End Class

    ''' <summary>The designer host's IToolboxService: it keeps the items added to it.</summary>
    Friend Class ToolboxItemsService
        Implements IToolboxService

        Public ReadOnly Items As New List(Of ToolboxItem)
        Public Event ItemsChanged As EventHandler
        Private _selected As ToolboxItem

        Public Sub AddToolboxItem(toolboxItem As ToolboxItem) Implements IToolboxService.AddToolboxItem
            Items.Add(toolboxItem)
            RaiseEvent ItemsChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub AddToolboxItem(toolboxItem As ToolboxItem, category As String) Implements IToolboxService.AddToolboxItem
            AddToolboxItem(toolboxItem)
        End Sub

        Public Sub RemoveToolboxItem(toolboxItem As ToolboxItem) Implements IToolboxService.RemoveToolboxItem
            Items.Remove(toolboxItem)
            RaiseEvent ItemsChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub RemoveToolboxItem(toolboxItem As ToolboxItem, category As String) Implements IToolboxService.RemoveToolboxItem
            RemoveToolboxItem(toolboxItem)
        End Sub

        Public Function GetToolboxItems() As ToolboxItemCollection Implements IToolboxService.GetToolboxItems
            Return New ToolboxItemCollection(Items.ToArray())
        End Function

        ''' <summary>
        ''' The category is ignored and every item is returned, while IToolboxService defines this
        ''' overload as returning only the items in that category. The overloads taking a host
        ''' ignore it the same way.
        ''' </summary>
        Public Function GetToolboxItems(category As String) As ToolboxItemCollection Implements IToolboxService.GetToolboxItems
            Return GetToolboxItems()
        End Function

        Public Function GetToolboxItems(host As IDesignerHost) As ToolboxItemCollection Implements IToolboxService.GetToolboxItems
            Return GetToolboxItems()
        End Function

        Public Function GetToolboxItems(category As String, host As IDesignerHost) As ToolboxItemCollection Implements IToolboxService.GetToolboxItems
            Return GetToolboxItems()
        End Function

        Public ReadOnly Property CategoryNames As CategoryNameCollection Implements IToolboxService.CategoryNames
            Get
                ' No categories are ever reported, even when items were added with a category
                ' name, because AddToolboxItem drops the category.
                Return New CategoryNameCollection(New String() {})
            End Get
        End Property

        Public Property SelectedCategory As String Implements IToolboxService.SelectedCategory

        Public Function GetSelectedToolboxItem() As ToolboxItem Implements IToolboxService.GetSelectedToolboxItem
            Return _selected
        End Function

        Public Function GetSelectedToolboxItem(host As IDesignerHost) As ToolboxItem Implements IToolboxService.GetSelectedToolboxItem
            Return _selected
        End Function

        Public Sub SetSelectedToolboxItem(toolboxItem As ToolboxItem) Implements IToolboxService.SetSelectedToolboxItem
            _selected = toolboxItem
        End Sub

        Public Sub SelectedToolboxItemUsed() Implements IToolboxService.SelectedToolboxItemUsed
            _selected = Nothing
        End Sub

        Public Function IsToolboxItem(serializedObject As Object) As Boolean Implements IToolboxService.IsToolboxItem
            Return TypeOf serializedObject Is ToolboxItem
        End Function

        Public Function IsToolboxItem(serializedObject As Object, host As IDesignerHost) As Boolean Implements IToolboxService.IsToolboxItem
            Return TypeOf serializedObject Is ToolboxItem
        End Function

        Public Function DeserializeToolboxItem(serializedObject As Object) As ToolboxItem Implements IToolboxService.DeserializeToolboxItem
            Return TryCast(serializedObject, ToolboxItem)
        End Function

        Public Function DeserializeToolboxItem(serializedObject As Object, host As IDesignerHost) As ToolboxItem Implements IToolboxService.DeserializeToolboxItem
            Return TryCast(serializedObject, ToolboxItem)
        End Function

        Public Function SerializeToolboxItem(toolboxItem As ToolboxItem) As Object Implements IToolboxService.SerializeToolboxItem
            Return toolboxItem
        End Function

        Public Function IsSupported(serializedObject As Object, host As IDesignerHost) As Boolean Implements IToolboxService.IsSupported
            Return TypeOf serializedObject Is ToolboxItem
        End Function

        Public Function IsSupported(serializedObject As Object, filterAttributes As ICollection) As Boolean Implements IToolboxService.IsSupported
            Return TypeOf serializedObject Is ToolboxItem
        End Function

        Public Function SetCursor() As Boolean Implements IToolboxService.SetCursor
            Return False
        End Function

        Public Sub Refresh() Implements IToolboxService.Refresh
            RaiseEvent ItemsChanged(Me, EventArgs.Empty)
        End Sub

        ' The designer stand-in creates no items from clipboard formats, so it keeps no creators.
        Public Sub AddCreator(creator As ToolboxItemCreatorCallback, format As String) Implements IToolboxService.AddCreator
        End Sub

        Public Sub AddCreator(creator As ToolboxItemCreatorCallback, format As String, host As IDesignerHost) Implements IToolboxService.AddCreator
        End Sub

        Public Sub RemoveCreator(format As String) Implements IToolboxService.RemoveCreator
        End Sub

        Public Sub RemoveCreator(format As String, host As IDesignerHost) Implements IToolboxService.RemoveCreator
        End Sub

        Public Sub AddLinkedToolboxItem(toolboxItem As ToolboxItem, host As IDesignerHost) Implements IToolboxService.AddLinkedToolboxItem
            AddToolboxItem(toolboxItem)
        End Sub

        Public Sub AddLinkedToolboxItem(toolboxItem As ToolboxItem, category As String, host As IDesignerHost) Implements IToolboxService.AddLinkedToolboxItem
            AddToolboxItem(toolboxItem)
        End Sub
    End Class

End Namespace
