Partial Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DockingRules1 As TD.SandDock.DockingRules = New TD.SandDock.DockingRules
        Me.gbCommands = New System.Windows.Forms.GroupBox
        Me.lbCommandFilter = New System.Windows.Forms.Label
        Me.btnRemoveAll = New System.Windows.Forms.Button
        Me.dgvCommands = New System.Windows.Forms.DataGridView
        Me.btnOpenClose = New System.Windows.Forms.Button
        Me.gbComm = New System.Windows.Forms.GroupBox
        Me.lbDB = New System.Windows.Forms.Label
        Me.tbDataBits = New System.Windows.Forms.TextBox
        Me.lbParity = New System.Windows.Forms.Label
        Me.tbParity = New System.Windows.Forms.TextBox
        Me.lbCom = New System.Windows.Forms.Label
        Me.tbPort = New System.Windows.Forms.TextBox
        Me.ttp = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbSendHex = New System.Windows.Forms.Label
        Me.colCommand = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colFilter = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colExecute = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.cbEvent = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colMode = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.colActivated = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colEsc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbCommands.SuspendLayout()
        CType(Me.dgvCommands, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbComm.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbCommands
        '
        Me.gbCommands.AutoSize = True
        Me.gbCommands.Controls.Add(Me.lbCommandFilter)
        Me.gbCommands.Controls.Add(Me.btnRemoveAll)
        Me.gbCommands.Controls.Add(Me.dgvCommands)
        Me.gbCommands.Location = New System.Drawing.Point(13, 18)
        Me.gbCommands.Name = "gbCommands"
        Me.gbCommands.Size = New System.Drawing.Size(590, 260)
        Me.gbCommands.TabIndex = 1
        Me.gbCommands.TabStop = False
        Me.gbCommands.Text = "Custom Events and Executions"
        '
        'lbCommandFilter
        '
        Me.lbCommandFilter.AutoSize = True
        Me.lbCommandFilter.Location = New System.Drawing.Point(104, 222)
        Me.lbCommandFilter.Name = "lbCommandFilter"
        Me.lbCommandFilter.Size = New System.Drawing.Size(340, 15)
        Me.lbCommandFilter.TabIndex = 5
        Me.lbCommandFilter.Text = "Enable filter:"
        '
        'btnRemoveAll
        '
        Me.btnRemoveAll.Location = New System.Drawing.Point(15, 217)
        Me.btnRemoveAll.Name = "btnRemoveAll"
        Me.btnRemoveAll.Size = New System.Drawing.Size(83, 23)
        Me.btnRemoveAll.TabIndex = 4
        Me.btnRemoveAll.Text = "Reset Window"
        Me.btnRemoveAll.UseVisualStyleBackColor = True
        '
        'dgvCommands
        '
        Me.dgvCommands.AllowUserToAddRows = False
        Me.dgvCommands.AllowUserToDeleteRows = False
        Me.dgvCommands.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCommands.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCommand, Me.colFilter, Me.colExecute, Me.cbEvent, Me.colMode, Me.colActivated, Me.colEsc})
        Me.dgvCommands.Location = New System.Drawing.Point(15, 19)
        Me.dgvCommands.MultiSelect = False
        Me.dgvCommands.Name = "dgvCommands"
        Me.dgvCommands.RowHeadersVisible = False
        Me.dgvCommands.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvCommands.Size = New System.Drawing.Size(561, 177)
        Me.dgvCommands.TabIndex = 3
        '
        'btnOpenClose
        '
        Me.btnOpenClose.Location = New System.Drawing.Point(487, 322)
        Me.btnOpenClose.Name = "btnOpenClose"
        Me.btnOpenClose.Size = New System.Drawing.Size(102, 23)
        Me.btnOpenClose.TabIndex = 4
        Me.btnOpenClose.Text = "Open"
        Me.btnOpenClose.UseVisualStyleBackColor = True
        '
        'gbComm
        '
        Me.gbComm.Controls.Add(Me.lbCom)
        Me.gbComm.Controls.Add(Me.tbPort)
        Me.gbComm.Controls.Add(Me.lbParity)
        Me.gbComm.Controls.Add(Me.tbParity)
        Me.gbComm.Controls.Add(Me.lbDB)
        Me.gbComm.Controls.Add(Me.tbDataBits)
        Me.gbComm.Location = New System.Drawing.Point(13, 291)
        Me.gbComm.Name = "gbComm"
        Me.gbComm.Size = New System.Drawing.Size(290, 59)
        Me.gbComm.TabIndex = 4
        Me.gbComm.TabStop = False
        Me.gbComm.Text = "Comm Port"
        '
        'lbCom
        '
        Me.lbCom.AutoSize = True
        Me.lbCom.Location = New System.Drawing.Point(205, 18)
        Me.lbCom.Name = "lbCom"
        Me.lbCom.Size = New System.Drawing.Size(76, 15)
        Me.lbCom.TabIndex = 5
        Me.lbCom.Text = "Port:"
        '
        'tbPort
        '
        Me.tbPort.Location = New System.Drawing.Point(208, 33)
        Me.tbPort.Name = "tbPort"
        Me.tbPort.Size = New System.Drawing.Size(63, 21)
        Me.tbPort.TabIndex = 4
        Me.tbPort.Text = ""
        '
        'lbParity
        '
        Me.lbParity.AutoSize = True
        Me.lbParity.Location = New System.Drawing.Point(131, 19)
        Me.lbParity.Name = "lbParity"
        Me.lbParity.Size = New System.Drawing.Size(62, 15)
        Me.lbParity.TabIndex = 3
        Me.lbParity.Text = "Bits:"
        '
        'tbParity
        '
        Me.tbParity.Location = New System.Drawing.Point(134, 33)
        Me.tbParity.Name = "tbParity"
        Me.tbParity.Size = New System.Drawing.Size(68, 21)
        Me.tbParity.TabIndex = 2
        Me.tbParity.Text = ""
        '
        'lbDB
        '
        Me.lbDB.AutoSize = True
        Me.lbDB.Location = New System.Drawing.Point(12, 18)
        Me.lbDB.Name = "lbDB"
        Me.lbDB.Size = New System.Drawing.Size(112, 15)
        Me.lbDB.TabIndex = 1
        Me.lbDB.Text = "Data:"
        '
        'tbDataBits
        '
        Me.tbDataBits.Location = New System.Drawing.Point(15, 33)
        Me.tbDataBits.Name = "tbDataBits"
        Me.tbDataBits.Size = New System.Drawing.Size(94, 21)
        Me.tbDataBits.TabIndex = 0
        Me.tbDataBits.Text = ""
        '
        'lbSendHex
        '
        Me.lbSendHex.Location = New System.Drawing.Point(309, 291)
        Me.lbSendHex.Name = "lbSendHex"
        Me.lbSendHex.Size = New System.Drawing.Size(174, 70)
        Me.lbSendHex.TabIndex = 6
        Me.lbSendHex.Text = "Send as Hex"
        '
        'colCommand
        '
        Me.colCommand.DataPropertyName = "colCommand"
        Me.colCommand.HeaderText = "colCommand"
        Me.colCommand.Name = "colCommand"
        Me.colCommand.ReadOnly = True
        Me.colCommand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colCommand.Width = 70
        '
        'colFilter
        '
        Me.colFilter.DataPropertyName = "colFilter"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.colFilter.DefaultCellStyle = DataGridViewCellStyle1
        Me.colFilter.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.colFilter.HeaderText = "colFilter"
        Me.colFilter.Items.AddRange(New Object() {"", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""})
        Me.colFilter.Name = "colFilter"
        Me.colFilter.Width = 65
        '
        'colExecute
        '
        Me.colExecute.DataPropertyName = "colExecute"
        Me.colExecute.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.colExecute.HeaderText = "colExecute"
        Me.colExecute.Items.AddRange(New Object() {"SERIAL>", "CLIPBOARD>", "EXECUTE>", "COMMAND>"})
        Me.colExecute.Name = "colExecute"
        Me.colExecute.Width = 60
        '
        'cbEvent
        '
        Me.cbEvent.DataPropertyName = "cbEvent"
        Me.cbEvent.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cbEvent.HeaderText = "cbEvent"
        Me.cbEvent.Items.AddRange(New Object() {"SERIAL<", "CLIPBOARD<", "COPY<", "COPYNL<", "COPYREPLSLASH<"})
        Me.cbEvent.Name = "cbEvent"
        Me.cbEvent.Width = 60
        '
        'colMode
        '
        Me.colMode.DataPropertyName = "colMode"
        Me.colMode.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.colMode.HeaderText = "colMode"
        Me.colMode.Items.AddRange(New Object() {"", "", ""})
        Me.colMode.Name = "colMode"
        Me.colMode.Width = 60
        '
        'colActivated
        '
        Me.colActivated.DataPropertyName = "colActivated"
        Me.colActivated.FalseValue = ""
        Me.colActivated.HeaderText = "Enabled"
        Me.colActivated.IndeterminateValue = ""
        Me.colActivated.Name = "colActivated"
        Me.colActivated.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colActivated.ToolTipText = ""
        Me.colActivated.TrueValue = ""
        '
        'colEsc
        '
        Me.colEsc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colEsc.DataPropertyName = "colEsc"
        Me.colEsc.HeaderText = "colEsc"
        Me.colEsc.Name = "colEsc"
        Me.colEsc.ReadOnly = True
        Me.colEsc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'BaseCommSettings
        '
        Me.AutoScroll = True
        Me.Controls.Add(Me.lbSendHex)
        Me.Controls.Add(Me.gbComm)
        Me.Controls.Add(Me.btnOpenClose)
        Me.Controls.Add(Me.gbCommands)
        DockingRules1.AllowDockBottom = False
        DockingRules1.AllowDockLeft = False
        DockingRules1.AllowDockRight = False
        DockingRules1.AllowDockTop = False
        DockingRules1.AllowFloat = True
        DockingRules1.AllowTab = True
        Me.DockingRules = DockingRules1
        Me.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "BaseCommSettings"
        Me.Size = New System.Drawing.Size(650, 400)
        Me.Text = ""
        Me.gbCommands.ResumeLayout(False)
        Me.gbCommands.PerformLayout()
        CType(Me.dgvCommands, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbComm.ResumeLayout(False)
        Me.gbComm.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
