' Designer half of a tabbed dock document that creates its Windows Forms timer in the constructor,
' before designer initialization, and releases its component container when disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

    Private components As System.ComponentModel.IContainer
    Friend Const DOCK_TITLE As String = "Sounder"
    Friend WithEvents timerSounder As System.Windows.Forms.Timer

    Private tmrWriteXMLCount As Integer
    Private bWriteXMLData As Boolean
    Private dtLastSend As DateTime
    Public Timer_Interval As Long
    Public Speed As Single
    Public Course As Single
    Public RestoreTraceScreen As Boolean

    Public Sub New()

        ' The timer is created before InitializeComponent runs, so the field already holds an
        ' instance during that call.
        Me.timerSounder = New Timer

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The components field may be Nothing, so it is disposed only when set, and only on
            ' explicit disposal rather than from finalization.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

End Class
