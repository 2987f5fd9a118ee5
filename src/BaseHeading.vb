' Declares the designer-managed controls, a Windows Forms timer and public setting fields of a
' SandDock tabbed document whose default caption is DOCK_TITLE. Construction runs the base
' constructor and then InitializeComponent, and disposal releases the components container before
' handing off to the base class.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents optII As System.Windows.Forms.RadioButton
    Friend WithEvents optNative As System.Windows.Forms.RadioButton
    Friend WithEvents chkDynamic As System.Windows.Forms.CheckBox
    Friend WithEvents cmbAvailableGPS As System.Windows.Forms.ComboBox
    Friend WithEvents lblCopyCourse As System.Windows.Forms.Label
    Friend WithEvents chkROT As System.Windows.Forms.CheckBox
    Friend WithEvents tbRudder As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents strP As System.Windows.Forms.TextBox
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents udRandomVar As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Created when the field is initialized, so the timer exists before InitializeComponent runs;
    ''' WithEvents lets Handles clauses bind to its Tick event.
    ''' </summary>
    Friend WithEvents timerHeading As New System.Windows.Forms.Timer()

    Private m_TickCount As Integer
    Private m_IsRunning As Boolean
    Private m_LastSent As System.DateTime

    Public Timer_Interval As Long
    Public Speed As Single
    Public Course As Single
    Public RestoreTraceScreen As Boolean

    ''' <summary>
    ''' Default caption of a new heading instrument (read by frmMain's opener).
    ''' </summary>
    Friend Const DOCK_TITLE As String = "Heading"

    Public Sub New()
        ' The base tabbed document is built first so that controls added by InitializeComponent
        ' have a constructed container.
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call releases the child components; the finalizer path skips
        ' them.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths so the base document always cleans up.
        MyBase.Dispose(disposing)
    End Sub

End Class
