' Stand-in for the docking library TD.SandDock, which can't be had here: only the members the
' program calls. A DockContainer is docked at an edge of the form and shows the DockableWindow
' it holds as a titled pane: a caption strip with the window's Text above the window.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.TD.SandDock

    Public Class DockContainer
        Inherits ContainerControl

        Private ReadOnly _caption As New Label()
        Private _contentSize As Integer
        Private _manager As SandDockManager

        Public Property LayoutSystem As LayoutSystemBase

        Public Sub New()
            _caption.Dock = DockStyle.Top
            _caption.Height = 18
            _caption.TextAlign = ContentAlignment.MiddleLeft
            _caption.BackColor = SystemColors.ActiveCaption
            _caption.ForeColor = SystemColors.ActiveCaptionText
            Controls.Add(_caption)
        End Sub

        ''' <summary>The manager that reports this container's windows in GetDockControls.</summary>
        Public Property Manager As SandDockManager
            Get
                Return _manager
            End Get
            Set(value As SandDockManager)
                _manager = value
                If value IsNot Nothing Then value.Register(Me)
                For Each w In Windows()
                    w.Manager = value
                Next
            End Set
        End Property

        ''' <summary>The pane's width (docked Left/Right) or height (docked Top/Bottom).</summary>
        Public Property ContentSize As Integer
            Get
                Return _contentSize
            End Get
            Set(value As Integer)
                _contentSize = value
                ApplyContentSize()
            End Set
        End Property

        Friend Function Windows() As List(Of DockableWindow)
            Dim list As New List(Of DockableWindow)
            For Each c As Control In Controls
                If TypeOf c Is DockableWindow Then list.Add(DirectCast(c, DockableWindow))
            Next
            Return list
        End Function

        ''' <summary>Captions the pane with the open window's Text; hides the container when none is open.</summary>
        Friend Sub UpdatePane()
            Dim anyOpen = False
            For Each w In Windows()
                If w.IsOpen Then
                    _caption.Text = w.Text
                    anyOpen = True
                End If
            Next
            Visible = anyOpen
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim w = TryCast(e.Control, DockableWindow)
            If w Is Nothing Then Return
            w.Dock = DockStyle.Fill
            w.BringToFront()            ' docked last, so it fills what the caption leaves
            If _manager IsNot Nothing Then w.Manager = _manager
            AddHandler w.TextChanged, Sub(s, a) UpdatePane()
            UpdatePane()
        End Sub

        Protected Overrides Sub OnDockChanged(e As EventArgs)
            MyBase.OnDockChanged(e)
            ApplyContentSize()
        End Sub

        Private Sub ApplyContentSize()
            If _contentSize <= 0 Then Return
            Select Case Dock
                Case DockStyle.Left, DockStyle.Right
                    Width = _contentSize
                Case DockStyle.Top, DockStyle.Bottom
                    Height = _contentSize
            End Select
        End Sub
    End Class

End Namespace
