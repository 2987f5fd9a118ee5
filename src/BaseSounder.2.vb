#Region " Imports "

Option Explicit On
Imports System
Imports System.IO.Ports
Imports Microsoft.VisualBasic
Imports TD.SandDock
Imports System.Drawing
Imports System.Data
Imports System.Windows.Forms

#End Region

#Region " Class Definition "
Partial Public Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

#Region " Controls "

#End Region

#Region " Private Declarations "

    Private m_intCurrentPort As Integer
    Private m_blnAllowClose As Boolean

#End Region

#Region " Form Load Routines "

    Private Sub BaseSounder_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        Dim dlgResult As DialogResult

        ' Runs before any prompt, so if the user then picks Cancel the tab stays open with its
        ' timer already stopped, its file closed and the sounder disconnected.
        If CBool(m_drSettings.AutoDisconnect) Then
            m_blnAllowClose = True
            timerSounder.Stop()
            CloseSounderFile(m_intCurrentPort, Me.TabText)

            ' Ensure we disconnect this sounder.
            DisconnectCheck(Me)
        End If

        ' Without this setting nothing sets e.Cancel, so the tab always closes.
        If CBool(m_drSettings.PromptOnClose) Then
            dlgResult = MessageBox.Show(Me.TabText & My.Resources.txtCloseTab, My.Resources.txtWarning, MessageBoxButtons.YesNoCancel)

            Select Case dlgResult
                Case Windows.Forms.DialogResult.Cancel
                    ' Do nothing since we won't want to close this tab (or form).
                    e.Cancel = True
                    Exit Sub

                Case Windows.Forms.DialogResult.Yes
                    m_blnAllowClose = True
                    timerSounder.Stop()

                    ' See if this tab is open and close it if so.
                    CloseSounderFile(m_intCurrentPort, Me.TabText)

                    ' Ensure we disconnect this sounder.
                    DisconnectCheck(Me)

                ' No closes the output file but leaves the sounder connected, unless
                ' AutoDisconnect already disconnected it above.
                Case Windows.Forms.DialogResult.No
                    m_blnAllowClose = True
                    timerSounder.Stop()

                    ' See if this tab is open and close it if so.
                    CloseSounderFile(m_intCurrentPort, Me.TabText)
            End Select
        End If

    End Sub

#End Region

#Region " Delegate Handlers "

    Private Sub RefreshPorts(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With no general settings row, the previously loaded m_drSettings is kept.
        If portData.dtGeneralSettings.Rows.Count > 0 Then
            m_drSettings = CType(portData.dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        UpdateComPorts(cboComPort, False)

        For Each s As SerialPort In portData.CommPorts
            cboComPort.Items.Add(s.PortName)
        Next

        ' The list ends with a blank entry and the text starts blank, so no port is selected
        ' unless a port-list row matches below.
        cboComPort.Items.Add("")
        cboComPort.Text = ""
        cboComPort.SelectionStart = cboComPort.Text.Length

        ' Only the first matching row is used.
        For Each drPort As DataRow In portData.dtPortList.Rows
            If drPort("") = "" Then
                cboComPort.Text = CStr(drPort(""))
                cboComPort.SelectionStart = cboComPort.Text.Length
                Exit For
            End If
        Next

        Me.Refresh()
    End Sub

#End Region

#Region " SaveSettings "

    ''' <summary>
    ''' Sounder rows are keyed by TabText: a missing row is added, and if several rows share the tab
    ''' text only the first is updated.
    ''' </summary>
    Private Sub SaveSounder()
        ' Save the Sounder Settings to the data table.
        Dim blnFound As Boolean = False
        Dim drSounder As dsInstruments.dtSounderRow

        For Each drSounder In portData.dtSounder.Rows
            If drSounder.TabText = Me.TabText Then
                blnFound = True
                Exit For
            End If
        Next

        If Not blnFound Then
            drSounder = CType(portData.dtSounder.NewRow(), dsInstruments.dtSounderRow)
            drSounder.TabText = Me.TabText
            portData.dtSounder.Rows.Add(drSounder)
        End If

        Try
            ' The row is looked up again here because it is either the one found above or the one
            ' just added.
            For Each drSounder In portData.dtSounder.Rows
                If drSounder.TabText = Me.TabText Then
                    drSounder.TabText = Me.TabText
                    drSounder.ExternalInstrument = ""

                    drSounder.TalkerID = Trim(strTalkerID.Text)
                    drSounder.DBT = optDBT.Checked
                    drSounder.DPT = optDPT.Checked
                    drSounder.DBS = optDBS.Checked
                    drSounder.Depth = Trim(strDepth.Text)
                    drSounder.Offset = Trim(strOffset.Text)
                    drSounder.Feet = optFeet.Checked
                    drSounder.Meters = optMeters.Checked
                    drSounder.Proprietary = Trim(strP.Text)
                    drSounder.Fixed = optFixed.Checked
                    drSounder.Random = optRandom.Checked
                    drSounder.UseProprietary = optP.Checked
                    drSounder.Checksum = chkChecksum.Checked
                    drSounder.MinDepth = udMinDepth.Value
                    drSounder.MaxDepth = udMaxDepth.Value
                    drSounder.StepSize = udStep.Value
                    drSounder.Interval = udInterval.Value
                    drSounder.ComPort = cboComPort.Text
                    drSounder.SounderName = Trim(strName.Text)
                    drSounder.MaxRange = udMaxRange.Value

                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ' Reached even if a field assignment above throws, so values written before the failure
        ' are still saved.
        SaveInstrumentSettings()
    End Sub


#End Region

End Class

#End Region
