' Stand-in for the docking library TD.SandDock, which can't be had here: only the members the
' program calls. A DockControl is a UserControl shown either as a tab of the manager's document
' area (TabbedDocument) or as a titled pane of a DockContainer (DockableWindow).
Imports System.Windows.Forms

Namespace Global.TD.SandDock

    Public Class DockControl
        Inherits UserControl

        Private _tabText As String
        Private _manager As SandDockManager

        Public Event Closing(sender As Object, e As DockControlClosingEventArgs)

        Public Property DockingRules As DockingRules = New DockingRules()
        Public Property Guid As System.Guid = System.Guid.NewGuid()

        Public Property Manager As SandDockManager
            Get
                Return _manager
            End Get
            Set(value As SandDockManager)
                _manager = value
            End Set
        End Property

        Public Overridable ReadOnly Property DockSituation As DockSituation
            Get
                Return DockSituation.Document
            End Get
        End Property

        ''' <summary>The tab caption; the control's Text while none is set.</summary>
        Public Property TabText As String
            Get
                Return If(String.IsNullOrEmpty(_tabText), Text, _tabText)
            End Get
            Set(value As String)
                _tabText = value
                UpdateTabCaption()
            End Set
        End Property

        ''' <summary>True while the control is shown by its manager (a tab or a pane).</summary>
        Friend Overridable ReadOnly Property IsOpen As Boolean
            Get
                Return TypeOf Parent Is TabPage
            End Get
        End Property

        ''' <summary>True while the focus is inside the control; True brings it forward and focuses it, False moves the focus away.</summary>
        Public Property IsActive As Boolean
            Get
                Return ContainsFocus
            End Get
            Set(value As Boolean)
                If value Then
                    Activate()
                    [Select]()
                ElseIf ContainsFocus AndAlso FindForm() IsNot Nothing Then
                    ' The focus goes to the selected document, else to no control.
                    Dim doc = If(_manager Is Nothing, Nothing, _manager.ActiveTabbedDocument)
                    If doc IsNot Nothing AndAlso doc IsNot Me Then doc.Select() Else FindForm().ActiveControl = Nothing
                End If
            End Set
        End Property

        Public Sub Open()
            OpenCore()
        End Sub

        Public Sub Open(openMethod As WindowOpenMethod)
            OpenCore()
        End Sub

        ''' <summary>Opens the control as a tab of its manager's document area.</summary>
        Public Sub OpenDocument(openMethod As WindowOpenMethod)
            If _manager Is Nothing Then Throw New InvalidOperationException("DockControl has no Manager.")
            _manager.OpenDocument(Me)
        End Sub

        Public Overloads Sub Show(manager As SandDockManager)
            Me.Manager = manager
            OpenCore()
        End Sub

        ''' <summary>Brings an open control to the front (selects its tab); does nothing when it is not open.</summary>
        Public Sub Activate()
            If IsOpen Then OpenCore()
        End Sub

        ''' <summary>Raises Closing (and the manager's DockControlClosing); unless cancelled, takes the control away.</summary>
        Public Function Close() As Boolean
            Dim e As New DockControlClosingEventArgs(Me)
            RaiseEvent Closing(Me, e)
            If _manager IsNot Nothing Then _manager.OnDockControlClosing(e)
            If e.Cancel Then Return False
            CloseCore()
            Return True
        End Function

        Protected Friend Overridable Sub OpenCore()
            OpenDocument(WindowOpenMethod.OnScreenActivate)
        End Sub

        ''' <summary>Removes the tab and disposes the control.</summary>
        Protected Friend Overridable Sub CloseCore()
            If _manager IsNot Nothing Then _manager.RemoveDocument(Me)
            Dispose()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            UpdateTabCaption()
        End Sub

        Private Sub UpdateTabCaption()
            If TypeOf Parent Is TabPage Then Parent.Text = TabText
        End Sub
    End Class

    Public Class TabbedDocument
        Inherits DockControl
    End Class

    Public Class UserTabbedDocument
        Inherits TabbedDocument

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    ''' <summary>A pane held by a DockContainer; Close hides it, Open shows it again.</summary>
    Public Class DockableWindow
        Inherits DockControl

        Private _closed As Boolean

        Public Overrides ReadOnly Property DockSituation As DockSituation
            Get
                Return DockSituation.Docked
            End Get
        End Property

        Friend Overrides ReadOnly Property IsOpen As Boolean
            Get
                Return Not _closed AndAlso TypeOf Parent Is DockContainer
            End Get
        End Property

        Protected Friend Overrides Sub OpenCore()
            _closed = False
            Visible = True
            Dim container = TryCast(Parent, DockContainer)
            If container IsNot Nothing Then container.UpdatePane()
            [Select]()
        End Sub

        Protected Friend Overrides Sub CloseCore()
            _closed = True
            Visible = False
            Dim container = TryCast(Parent, DockContainer)
            If container IsNot Nothing Then container.UpdatePane()
        End Sub
    End Class

End Namespace
