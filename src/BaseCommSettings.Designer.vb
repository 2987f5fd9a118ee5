<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        ' The tab's own bindings to the settings store, apart from those of earlier (closed) tabs.
        Me.BindingContext = New System.Windows.Forms.BindingContext
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dgvCommSettings = New System.Windows.Forms.DataGridView
        Me.PortName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BaudRate = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataBits = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Parity = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.StopBits = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.UsedSerialPort = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnReload = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbIPAddress = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbLocalPort = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbRemotePort = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvCommSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dgvCommSettings)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 200)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Serial ports"
        '
        'dgvCommSettings
        '
        Me.dgvCommSettings.AllowUserToAddRows = False
        Me.dgvCommSettings.AllowUserToDeleteRows = False
        Me.dgvCommSettings.AutoGenerateColumns = False
        Me.dgvCommSettings.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PortName, Me.BaudRate, Me.DataBits, Me.Parity, Me.StopBits, Me.UsedSerialPort, Me.Status})
        Me.dgvCommSettings.DataSource = SettingsData.dtCommSettings
        Me.dgvCommSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvCommSettings.Name = "dgvCommSettings"
        Me.dgvCommSettings.TabIndex = 0
        '
        'PortName
        '
        Me.PortName.DataPropertyName = "PortName"
        Me.PortName.HeaderText = "Port"
        Me.PortName.Name = "PortName"
        Me.PortName.ReadOnly = True
        '
        'BaudRate
        '
        Me.BaudRate.DataPropertyName = "BaudRate"
        Me.BaudRate.HeaderText = "Baud rate"
        Me.BaudRate.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        Me.BaudRate.Name = "BaudRate"
        '
        'DataBits
        '
        Me.DataBits.DataPropertyName = "DataBits"
        Me.DataBits.HeaderText = "Data bits"
        Me.DataBits.Items.AddRange(New Object() {"5", "6", "7", "8"})
        Me.DataBits.Name = "DataBits"
        '
        'Parity (the enum value: 0 None, 1 Odd, 2 Even, 3 Mark, 4 Space)
        '
        Me.Parity.DataPropertyName = "Parity"
        Me.Parity.HeaderText = "Parity"
        Me.Parity.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.Parity.Name = "Parity"
        '
        'StopBits (the enum value: 1 One, 2 Two, 3 OnePointFive)
        '
        Me.StopBits.DataPropertyName = "StopBits"
        Me.StopBits.HeaderText = "Stop bits"
        Me.StopBits.Items.AddRange(New Object() {"1", "2", "3"})
        Me.StopBits.Name = "StopBits"
        '
        'UsedSerialPort
        '
        Me.UsedSerialPort.DataPropertyName = "UsedSerialPort"
        Me.UsedSerialPort.HeaderText = "Used"
        Me.UsedSerialPort.Name = "UsedSerialPort"
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.tbIPAddress)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.tbLocalPort)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.tbRemotePort)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 110)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "UDP"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Text = "IP address"
        '
        'tbIPAddress
        '
        Me.tbIPAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", SettingsData.dtUDPsettings, "tbIPaddress", True))
        Me.tbIPAddress.Location = New System.Drawing.Point(136, 20)
        Me.tbIPAddress.Name = "tbIPAddress"
        Me.tbIPAddress.Size = New System.Drawing.Size(150, 20)
        Me.tbIPAddress.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Local port"
        '
        'tbLocalPort
        '
        Me.tbLocalPort.DataBindings.Add(New System.Windows.Forms.Binding("Text", SettingsData.dtUDPsettings, "tbLocalPort", True))
        Me.tbLocalPort.Location = New System.Drawing.Point(136, 48)
        Me.tbLocalPort.Name = "tbLocalPort"
        Me.tbLocalPort.Size = New System.Drawing.Size(80, 20)
        Me.tbLocalPort.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Remote port"
        '
        'tbRemotePort
        '
        Me.tbRemotePort.DataBindings.Add(New System.Windows.Forms.Binding("Text", SettingsData.dtUDPsettings, "tbRemotePort", True))
        Me.tbRemotePort.Location = New System.Drawing.Point(136, 76)
        Me.tbRemotePort.Name = "tbRemotePort"
        Me.tbRemotePort.Size = New System.Drawing.Size(80, 20)
        Me.tbRemotePort.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(320, 224)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'btnReload
        '
        Me.btnReload.Location = New System.Drawing.Point(320, 256)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(90, 24)
        Me.btnReload.TabIndex = 3
        Me.btnReload.Text = "Reload"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(420, 228)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 20)
        Me.Label4.Text = "Apply to the ports"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(420, 260)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(220, 20)
        Me.Label5.Text = "Read the settings file again"
        '
        'BaseCommSettings
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnReload)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Name = "BaseCommSettings"
        Me.Size = New System.Drawing.Size(660, 340)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgvCommSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvCommSettings As System.Windows.Forms.DataGridView
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tbIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbLocalPort As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbRemotePort As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnReload As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PortName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BaudRate As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataBits As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Parity As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents StopBits As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents UsedSerialPort As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
