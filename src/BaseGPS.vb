' Declares a designer-managed tabbed document that keeps state for position tracking: two Windows
' Forms timers, speed, course and coordinate fields, NMEA sentence bookkeeping, and a waypoint
' list. The code here only builds the layout and disposes of the container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region " Declarations "
    Friend WithEvents PositionUpdateTimer As New System.Windows.Forms.Timer
    Public PositionUpdateTimerInterval As Long

    Friend WithEvents timerGPS As New System.Windows.Forms.Timer
    Dim cont As Integer
    Dim bFirst As Boolean

    Dim dtFirst As DateTime
    Public Timer_Interval As Long
    Public Speed As Single
    Public Course As Single
    Public TLat As Long
    Public TLon As Long
    Dim TmpStr As String
    Dim TmpLine As String
    Public Saba
    Public Sarl

    Public RestoreTraceScreen As Boolean
    Public AutoMode As Boolean
    Public NavigateMode As Boolean

    Dim SelectedControl As Control

#End Region

    Dim bStopped As Boolean
    Dim dtLastNMEAString As DateTime
    Dim dStartFrom As DateTime

    Dim sLastNMEASentenceSent As String
    Dim sNMEAString As String

    Dim dtLastUpdate As DateTime
    ''' <summary>
    ''' Untyped ArrayList, so each item read back must be cast.
    ''' </summary>
    Dim alWaypoints As New ArrayList
    Dim iCurrentWaypoint As Integer
    Dim decDistance As Decimal = 0
#If OTHER_VERSION Then
    Private oHelper As GpsHelper
#End If

    ''' <summary>
    ''' Field initializers, such as the timers and the waypoint list, have already run before the
    ''' designer layout is built here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Contained components are released only on explicit disposal, not from a finalizer, and
        ' only if the container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every path, after the contained components are released.
        MyBase.Dispose(disposing)
    End Sub

End Class
