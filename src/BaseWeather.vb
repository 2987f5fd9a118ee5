' Declares part of a tabbed document, built on the SandDock UserTabbedDocument base, that holds
' weather input controls, a timer and public speed, course and interval fields. The constructor
' runs the base constructor and then InitializeComponent, and Dispose releases the components
' container before the base.
Imports System.IO.FileAccess
Imports System.IO.FileStream
Imports TD.SandDock


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblWindSpeedVar As System.Windows.Forms.Label
    Friend WithEvents lblWindAngleShift As System.Windows.Forms.Label
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents strP As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This initializer runs after MyBase.New and before InitializeComponent, so the timer already
    ''' exists when the form is set up.
    ''' </summary>
    Friend WithEvents timerWeather As System.Windows.Forms.Timer = New System.Windows.Forms.Timer

    Private sentenceCounter As Integer
    Private weatherRunning As Boolean
    Private WeatherStartTime As DateTime
    Public Timer_Interval As Long
    Public Speed As Single
    Public Course As Single

    Public RestoreTraceScreen As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not on the finalizer
        ' path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
