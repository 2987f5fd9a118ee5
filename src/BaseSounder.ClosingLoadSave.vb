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
    Private m_drSettings As dsSettings.dtGeneralSettingsRow

#End Region

#Region " Form Load Routines "

    Private Sub BaseSounder_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        Dim dlgResult As DialogResult

        ' Runs before any prompt, so if the user then picks Cancel the tab stays open with its
        ' timer already stopped, unregistered from its port and its settings saved.
        If CBool(m_drSettings.rbSaveAlways) Then
            m_blnAllowClose = True
            timerSounder.Stop()
            CommDrivers.UnregisterFromPort(m_intCurrentPort, Me.TabText)

            ' Save this sounder's settings.
            SaveSounder()
        End If

        ' Without this setting nothing sets e.Cancel, so the tab always closes.
        If CBool(m_drSettings.rbSaveAsk) Then
            dlgResult = MessageBox.Show(Me.TabText & My.Resources.txtCloseTab, My.Resources.txtWarning, MessageBoxButtons.YesNoCancel)

            Select Case dlgResult
                Case Windows.Forms.DialogResult.Cancel
                    ' Do nothing since we won't want to close this tab (or form).
                    e.Cancel = True
                    Exit Sub

                Case Windows.Forms.DialogResult.Yes
                    m_blnAllowClose = True
                    timerSounder.Stop()

                    ' Unregister this tab from its port.
                    CommDrivers.UnregisterFromPort(m_intCurrentPort, Me.TabText)

                    ' Save this sounder's settings.
                    SaveSounder()

                ' No unregisters the tab but does not save, unless rbSaveAlways already
                ' saved it above.
                Case Windows.Forms.DialogResult.No
                    m_blnAllowClose = True
                    timerSounder.Stop()

                    ' Unregister this tab from its port.
                    CommDrivers.UnregisterFromPort(m_intCurrentPort, Me.TabText)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Fills the port list, then shows this sounder's row (ID = Me.Tag). An empty column stops
    ''' the loading there; the remaining controls keep their designer values.
    ''' </summary>
    Private Sub BaseSounder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        RefreshPorts(Me, e)

        Try
            For Each drSounder As dsInstruments.dtSounderRow In modGlobals.InstrumentsData.dtSounder.Rows
                If drSounder.ID = Me.Tag Then
                    udDepth.Value = drSounder.udDepth
                    optFeet.Checked = drSounder.optFeet
                    optMeters.Checked = drSounder.optMeters
                    optFathoms.Checked = drSounder.optFathoms
                    udRandomVar.Value = drSounder.udRandomVar
                    udOffset.Value = drSounder.udOffset
                    optToWaterline.Checked = drSounder.optToWaterline
                    optToKeel.Checked = drSounder.optToKeel
                    optNative.Checked = drSounder.optNative
                    optII.Checked = drSounder.optII
                    optP.Checked = drSounder.optP
                    strP.Text = drSounder.strP
                    chkDBT.Checked = drSounder.chkDBT
                    chkDPT.Checked = drSounder.chkDPT
                    chkDBK.Checked = drSounder.chkDBK
                    chkDBS.Checked = drSounder.chkDBS
                    tbInterval.Value = drSounder.tbInterval
                    chkChecksum.Checked = drSounder.chkCheckSum
                    udMaxRange.Value = drSounder.udMaxRange
                    ' The port index is a position in the port list, or 9999 for UDP, the last entry.
                    cmbSelectedPort.SelectedIndex = IIf(drSounder.cmbSelectedPort = 9999, modGlobals.PortList.Count, drSounder.cmbSelectedPort)
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Delegate Handlers "

    Private Sub RefreshPorts(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With no general settings row, the previously loaded m_drSettings is kept.
        If modGlobals.SettingsData.dtGeneralSettings.Rows.Count > 0 Then
            m_drSettings = CType(modGlobals.SettingsData.dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        cmbSelectedPort.Items.Clear()

        For Each s As SerialPort In modGlobals.PortList
            cmbSelectedPort.Items.Add(s.PortName)
        Next

        ' The list ends with a blank entry and the text starts blank, so no port is selected
        ' unless a port-list row matches below.
        cmbSelectedPort.Items.Add("")
        cmbSelectedPort.Text = ""
        cmbSelectedPort.SelectionStart = cmbSelectedPort.Text.Length

        ' Only the first matching row is used.
        For Each drPort As DataRow In modGlobals.SettingsData.dtCommSettings.Rows
            If drPort("") = "" Then
                cmbSelectedPort.Text = CStr(drPort(""))
                cmbSelectedPort.SelectionStart = cmbSelectedPort.Text.Length
                Exit For
            End If
        Next

        Me.Refresh()
    End Sub

#End Region

#Region " SaveSettings "

    ''' <summary>
    ''' Sounder rows are keyed by the row ID (Me.Tag): a missing row is added, and if several rows
    ''' share the ID only the first is updated.
    ''' </summary>
    Private Sub SaveSounder()
        ' Save the Sounder Settings to the data table.
        Dim blnFound As Boolean = False
        Dim drSounder As dsInstruments.dtSounderRow

        For Each drSounder In modGlobals.InstrumentsData.dtSounder.Rows
            If drSounder.ID = Me.Tag Then
                blnFound = True
                Exit For
            End If
        Next

        If Not blnFound Then
            drSounder = CType(modGlobals.InstrumentsData.dtSounder.NewRow(), dsInstruments.dtSounderRow)
            drSounder.ID = Me.Tag
            modGlobals.InstrumentsData.dtSounder.Rows.Add(drSounder)
        End If

        Try
            ' The row is looked up again here because it is either the one found above or the one
            ' just added.
            For Each drSounder In modGlobals.InstrumentsData.dtSounder.Rows
                If drSounder.ID = Me.Tag Then
                    drSounder.ID = Me.Tag
                    drSounder.optNative = optNative.Checked

                    drSounder.optII = optII.Checked
                    drSounder.chkDBT = chkDBT.Checked
                    drSounder.chkDPT = chkDPT.Checked
                    drSounder.chkDBS = chkDBS.Checked
                    drSounder.udDepth = udDepth.Value
                    drSounder.udOffset = udOffset.Value
                    drSounder.optFeet = optFeet.Checked
                    drSounder.optMeters = optMeters.Checked
                    drSounder.strP = Trim(strP.Text)
                    drSounder.optToWaterline = optToWaterline.Checked
                    drSounder.udRandomVar = udRandomVar.Value
                    drSounder.optP = optP.Checked
                    drSounder.chkCheckSum = chkChecksum.Checked
                    drSounder.optFathoms = optFathoms.Checked
                    drSounder.optToKeel = optToKeel.Checked
                    drSounder.chkDBK = chkDBK.Checked
                    drSounder.tbInterval = tbInterval.Value
                    drSounder.cmbSelectedPort = m_intCurrentPort
                    drSounder.tbTag = Me.TabText
                    drSounder.udMaxRange = udMaxRange.Value

                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ' Reached even if a field assignment above throws, so values written before the failure
        ' are still saved.
        CommDrivers.WriteInstrumentsFile()
    End Sub


#End Region

End Class

#End Region
