Option Strict Off
Option Explicit On

Imports GalriRo.Talker.Classes.Radar.NMEATargetsDataSet
Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Interval for timer (millisec)
    ''' </summary>
    Public PositionUpdateTimerInterval As Long

    ''' <summary>
    ''' Its Tick runs NewSentenceChanged, which is attached in New rather than through a
    ''' Handles clause.
    ''' </summary>
    Friend WithEvents timerRadar As New System.Windows.Forms.Timer

    Private FirstTarget As Integer

    ''' <summary>
    ''' Debounce at startup flag
    ''' </summary>
    Private PositionUpdateTimer_Disabled As Boolean

    ''' <summary>
    ''' Debounce at startup timer
    ''' </summary>
    Private PositionUpdateTimer_Created As Date

    Public Timer_Interval As Long
    Public Speed As Single
    Public Course As Single

    Friend Const DOCK_TITLE As String = "Radar"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler timerRadar.Tick, AddressOf NewSentenceChanged

        Me.AddCloseButton()
    End Sub
End Class
