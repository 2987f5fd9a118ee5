' Stand-in for the docking library TD.SandDock, which can't be had here: only the members the
' program calls. The manager shows documents as tabs of a TabControl that fills the free area of
' DockSystemContainer, and reports the open documents and the docked windows of its containers.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Global.TD.SandDock

    Public Class SandDockManager
        Inherits Component

        Private _tabs As TabControl
        Private ReadOnly _containers As New List(Of DockContainer)

        Public Event DockControlActivated(sender As Object, e As DockControlEventArgs)
        Public Event DockControlClosing(sender As Object, e As DockControlClosingEventArgs)
        Public Event ShowControlContextMenu(sender As Object, e As ShowControlContextMenuEventArgs)

        Public Property AutoSaveLayout As Boolean
        Public Property DockSystemContainer As Control
        Public Property OwnerForm As Form

        ''' <summary>The document of the selected tab, or Nothing when no document is open.</summary>
        Public ReadOnly Property ActiveTabbedDocument As TabbedDocument
            Get
                If _tabs Is Nothing OrElse _tabs.SelectedTab Is Nothing Then Return Nothing
                Return DocumentOf(_tabs.SelectedTab)
            End Get
        End Property

        ''' <summary>A snapshot of the open documents and the open windows of the registered containers.</summary>
        Public Function GetDockControls() As DockControl()
            Dim list As New List(Of DockControl)
            If _tabs IsNot Nothing Then
                For Each page As TabPage In _tabs.TabPages
                    If DocumentOf(page) IsNot Nothing Then list.Add(DocumentOf(page))
                Next
            End If
            For Each pane As DockContainer In _containers
                For Each w In pane.Windows()
                    If w.IsOpen Then list.Add(w)
                Next
            Next
            Return list.ToArray()
        End Function

        Public Function GetDockControls(situation As DockSituation) As DockControl()
            Return Array.FindAll(GetDockControls(), Function(d) d.DockSituation = situation)
        End Function

        Friend Sub Register(container As DockContainer)
            If Not _containers.Contains(container) Then _containers.Add(container)
        End Sub

        ''' <summary>Adds the control as a tab (once) and selects that tab.</summary>
        Friend Sub OpenDocument(dc As DockControl)
            Dim page = TryCast(dc.Parent, TabPage)
            If page Is Nothing OrElse page.Parent IsNot _tabs Then
                page = New TabPage(dc.TabText)
                dc.Dock = DockStyle.Fill
                page.Controls.Add(dc)
                Tabs().TabPages.Add(page)
            End If
            If _tabs.SelectedTab Is page Then
                RaiseEvent DockControlActivated(Me, New DockControlEventArgs(dc))
            Else
                _tabs.SelectedTab = page        ' raises DockControlActivated through SelectedIndexChanged
            End If
        End Sub

        Friend Sub RemoveDocument(dc As DockControl)
            Dim page = TryCast(dc.Parent, TabPage)
            If page Is Nothing OrElse _tabs Is Nothing OrElse page.Parent IsNot _tabs Then Return
            page.Controls.Remove(dc)
            _tabs.TabPages.Remove(page)
            page.Dispose()
        End Sub

        Friend Sub OnDockControlClosing(e As DockControlClosingEventArgs)
            RaiseEvent DockControlClosing(Me, e)
        End Sub

        Private Shared Function DocumentOf(page As TabPage) As TabbedDocument
            For Each c As Control In page.Controls
                If TypeOf c Is TabbedDocument Then Return DirectCast(c, TabbedDocument)
            Next
            Return Nothing
        End Function

        ''' <summary>The document area, made on first use and docked Fill in DockSystemContainer.</summary>
        Private Function Tabs() As TabControl
            If _tabs Is Nothing Then
                _tabs = New TabControl()
                _tabs.Dock = DockStyle.Fill
                AddHandler _tabs.SelectedIndexChanged, AddressOf Tabs_SelectedIndexChanged
                AddHandler _tabs.MouseUp, AddressOf Tabs_MouseUp
                Dim host = If(DockSystemContainer, CType(OwnerForm, Control))
                host.Controls.Add(_tabs)
                _tabs.BringToFront()            ' docked last, so it fills what the edge panes leave
            End If
            Return _tabs
        End Function

        Private Sub Tabs_SelectedIndexChanged(sender As Object, e As EventArgs)
            Dim doc = ActiveTabbedDocument
            If doc IsNot Nothing Then RaiseEvent DockControlActivated(Me, New DockControlEventArgs(doc))
        End Sub

        Private Sub Tabs_MouseUp(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Right Then Return
            For i = 0 To _tabs.TabCount - 1
                Dim doc = DocumentOf(_tabs.TabPages(i))
                If doc IsNot Nothing AndAlso _tabs.GetTabRect(i).Contains(e.Location) Then
                    Dim position = doc.PointToClient(_tabs.PointToScreen(e.Location))
                    RaiseEvent ShowControlContextMenu(Me, New ShowControlContextMenuEventArgs(doc, position))
                End If
            Next
        End Sub
    End Class

End Namespace
