' Designer-maintained half of a settings tab that runs as a SandDock tabbed document. It declares
' the dialog, combo box, numeric, radio, check box, text box and button fields that make up the
' tab. The constructor fills these fields, and Dispose releases the designer component container.
' It also holds a private flag recording whether OK was clicked.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' InitializeComponent has to run first, because every WithEvents control field stays Nothing
    ''' until it assigns them, and any Handles-clause handlers are only wired at that assignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserTabbedDocument overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; on the finalizer path other
        ' managed objects may already be finalized.
        If disposing Then
            ' The container can be Nothing when no designer component needed one, so it is checked
            ' before use.
            If Not (Me.components Is Nothing) Then
                Me.components.Dispose()
            End If
        End If

        ' The base call runs in both paths so the tabbed document can release its own resources.
        MyBase.Dispose(disposing)

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents openLogFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmbLocalDatumCode As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents tbDiffStation As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbDiffAge As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbKilometers As System.Windows.Forms.RadioButton
    Friend WithEvents rbNauticalMiles As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tbUTCoffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbMagVar As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbMagVarWest As System.Windows.Forms.RadioButton
    Friend WithEvents rbMagVarEast As System.Windows.Forms.RadioButton
    Friend WithEvents grpLogFilePath As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents chkLogPort As System.Windows.Forms.CheckBox
    Friend WithEvents chkLogObjectId As System.Windows.Forms.CheckBox
    Friend WithEvents chkLogDateTime As System.Windows.Forms.CheckBox
    Friend WithEvents tbLogFilePath As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseLogFilePath As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents udNoOfDecimals As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts False, as a Boolean field does, until code sets it.
    ''' </summary>
    Private m_bOKclicked As Boolean

End Class
