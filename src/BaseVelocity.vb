' Designer-generated part of a SandDock tabbed document that holds velocity-related state: a
' tooltip, a timer created at declaration, private trip count and start timestamps, and public
' speed, course and interval fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the component container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Created with New at declaration, so it exists before InitializeComponent runs.
    ''' </summary>
    Friend WithEvents timerVelocity As New System.Windows.Forms.Timer

    Private Trips As Integer
    Private _TripStart As Boolean
    Private TripStartDate As DateTime

    Public Timer_Interval As Long
    Public Speed As Single
    Public Course As Single
    Private TimerStart As DateTime
    Public RestoreTraceScreen As Boolean

End Class
