' Stand-in for the docking library TD.SandDock, which can't be had here: only the members the
' program calls. Layout types, docking rules, enums and event arguments (plain data).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.TD.SandDock

    Public Enum DockSituation
        Document
        Docked
        Floating
    End Enum

    Public Enum WindowOpenMethod
        OnScreenActivate
    End Enum

    ''' <summary>Which ways a window may be docked; stored, not enforced.</summary>
    Public Class DockingRules
        Public Property AllowDockBottom As Boolean = True
        Public Property AllowDockLeft As Boolean = True
        Public Property AllowDockRight As Boolean = True
        Public Property AllowDockTop As Boolean = True
        Public Property AllowFloat As Boolean = True
        Public Property AllowTab As Boolean = True
    End Class

    ''' <summary>Saved layout of a DockContainer; stored, not applied.</summary>
    Public MustInherit Class LayoutSystemBase
        Public Property WorkingSize As SizeF
    End Class

    Public Class SplitLayoutSystem
        Inherits LayoutSystemBase
        Public ReadOnly Property SplitMode As Orientation
        Public ReadOnly Property LayoutSystems As LayoutSystemBase()

        Public Sub New(workingSize As SizeF, splitMode As Orientation, layoutSystems As LayoutSystemBase())
            Me.WorkingSize = workingSize
            Me.SplitMode = splitMode
            Me.LayoutSystems = layoutSystems
        End Sub
    End Class

    Public Class ControlLayoutSystem
        Inherits LayoutSystemBase
        Public ReadOnly Property Controls As DockControl()
        Public ReadOnly Property SelectedControl As DockControl

        Public Sub New(workingSize As SizeF, controls As DockControl(), selectedControl As DockControl)
            Me.WorkingSize = workingSize
            Me.Controls = controls
            Me.SelectedControl = selectedControl
        End Sub
    End Class

    Public Class DockControlEventArgs
        Inherits EventArgs
        Public ReadOnly Property DockControl As DockControl

        Public Sub New(dockControl As DockControl)
            Me.DockControl = dockControl
        End Sub
    End Class

    Public Class DockControlClosingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property DockControl As DockControl

        Public Sub New(dockControl As DockControl)
            Me.DockControl = dockControl
        End Sub
    End Class

    Public Class ShowControlContextMenuEventArgs
        Inherits EventArgs
        Public ReadOnly Property DockControl As DockControl
        ''' <summary>Where the right click was, in DockControl's client coordinates.</summary>
        Public ReadOnly Property Position As Point

        Public Sub New(dockControl As DockControl, position As Point)
            Me.DockControl = dockControl
            Me.Position = position
        End Sub
    End Class

End Namespace
