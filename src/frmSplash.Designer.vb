<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplash))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.tbLicName = New System.Windows.Forms.TextBox
        Me.tbLicNum = New System.Windows.Forms.TextBox
        Me.tbLicKey = New System.Windows.Forms.TextBox
        Me.pnlLicense = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblWait = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlLicense.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(14, 162)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(187, 26)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Register Now"
        Me.ToolTip1.SetToolTip(Me.Button1, "")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(391, 208)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(127, 29)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Continue"
        Me.ToolTip1.SetToolTip(Me.Button2, "")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'tbLicName
        '
        Me.tbLicName.Location = New System.Drawing.Point(14, 27)
        Me.tbLicName.Name = "tbLicName"
        Me.tbLicName.Size = New System.Drawing.Size(187, 21)
        Me.tbLicName.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.tbLicName, "")
        '
        'tbLicNum
        '
        Me.tbLicNum.Location = New System.Drawing.Point(14, 73)
        Me.tbLicNum.Name = "tbLicNum"
        Me.tbLicNum.Size = New System.Drawing.Size(187, 21)
        Me.tbLicNum.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.tbLicNum, "")
        '
        'tbLicKey
        '
        Me.tbLicKey.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbLicKey.Location = New System.Drawing.Point(14, 118)
        Me.tbLicKey.Name = "tbLicKey"
        Me.tbLicKey.Size = New System.Drawing.Size(187, 21)
        Me.tbLicKey.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.tbLicKey, "")
        '
        'pnlLicense
        '
        Me.pnlLicense.BackColor = System.Drawing.Color.Transparent
        Me.pnlLicense.Controls.Add(Me.Button3)
        Me.pnlLicense.Controls.Add(Me.Label4)
        Me.pnlLicense.Controls.Add(Me.Label3)
        Me.pnlLicense.Controls.Add(Me.Label2)
        Me.pnlLicense.Controls.Add(Me.Label1)
        Me.pnlLicense.Controls.Add(Me.Button1)
        Me.pnlLicense.Controls.Add(Me.Button2)
        Me.pnlLicense.Controls.Add(Me.tbLicKey)
        Me.pnlLicense.Controls.Add(Me.tbLicName)
        Me.pnlLicense.Controls.Add(Me.tbLicNum)
        Me.pnlLicense.Location = New System.Drawing.Point(14, 148)
        Me.pnlLicense.Name = "pnlLicense"
        Me.pnlLicense.Size = New System.Drawing.Size(526, 252)
        Me.pnlLicense.TabIndex = 5
        Me.pnlLicense.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(226, 208)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(127, 29)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Request License"
        Me.ToolTip1.SetToolTip(Me.Button3, "")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(223, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(295, 195)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "License Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "License Number"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "License"
        '
        'lblWait
        '
        Me.lblWait.AutoSize = True
        Me.lblWait.BackColor = System.Drawing.Color.Transparent
        Me.lblWait.Location = New System.Drawing.Point(171, 120)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.Size = New System.Drawing.Size(244, 15)
        Me.lblWait.TabIndex = 6
        Me.lblWait.Text = "Checking..."
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblVersion.Location = New System.Drawing.Point(367, 88)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(48, 15)
        Me.lblVersion.TabIndex = 7
        Me.lblVersion.Text = "0.0.1"
        '
        'frmSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(544, 402)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblWait)
        Me.Controls.Add(Me.pnlLicense)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSplash"
        Me.TopMost = True
        Me.pnlLicense.ResumeLayout(False)
        Me.pnlLicense.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents tbLicName As System.Windows.Forms.TextBox
    Friend WithEvents tbLicNum As System.Windows.Forms.TextBox
    Friend WithEvents tbLicKey As System.Windows.Forms.TextBox
    Friend WithEvents pnlLicense As System.Windows.Forms.Panel
    Friend WithEvents lblWait As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
