' Saves and restores a custom sentence tab. Load takes the first general-settings row, fills the
' port combo from the global port list, then LoadCustom copies the dtCustom row whose ID equals
' the tab's Tag into the controls and reads the sentence text from a file under the app data
' folder built from the tab text. Closing, as the general settings decide, stops the timer, drops
' the port registration and calls SaveCustom, which writes the controls back into that row and
' file and then writes the instruments file. Closing needs drGeneralSettings, which only Load
' sets.
Option Explicit On

Imports System.IO
Imports System.IO.Ports
Imports System.Data

Partial Public Class BaseCustom
    Inherits TD.SandDock.UserTabbedDocument

    Private iDateLastInstrumentChange As Integer

    ''' <summary>
    ''' Set True on each path where the close goes ahead, before the port registration is dropped.
    ''' </summary>
    Private bClosingAccepted As Boolean

    ''' <summary>
    ''' Stays Nothing when dtGeneralSettings has no rows, so Closing relies on Load having found
    ''' one.
    ''' </summary>
    Private drGeneralSettings As dsSettings.dtGeneralSettingsRow

    ''' <summary>
    ''' With "save always" the tab is saved without asking; "ask" then still prompts. Only Cancel keeps
    ''' the tab open.
    ''' </summary>
    Private Sub BaseCustom_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        Dim dlgResult As DialogResult

        If CBool(drGeneralSettings.rbSaveAlways) Then
            bClosingAccepted = True
            ' Stopping the timer before unregistering keeps ticks from firing once the port
            ' registration is gone.
            timerCustom.Stop()
            CommDrivers.UnregisterFromPort(m_iCurrentPort, Me.Text)
            SaveCustom()
        End If

        If CBool(drGeneralSettings.rbSaveAsk) Then
            dlgResult = MessageBox.Show("" & Me.Text & "", "", MessageBoxButtons.YesNoCancel)
            Select Case dlgResult
                Case DialogResult.Yes
                    bClosingAccepted = True
                    timerCustom.Stop()
                    CommDrivers.UnregisterFromPort(m_iCurrentPort, Me.Text)
                    SaveCustom()
                Case DialogResult.No
                    bClosingAccepted = True
                    timerCustom.Stop()
                    CommDrivers.UnregisterFromPort(m_iCurrentPort, Me.Text)
                Case DialogResult.Cancel
                    ' Cancel leaves at once, while No closes without writing the row or the
                    ' sentence file.
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

        ' frmMain has no start button for this document (its btnCustom opens it), so the line stays out.
        'My.Forms.frmMain.btnStartCustom.Enabled = False
    End Sub

    Private Sub BaseCustom_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim sp As SerialPort
        Dim dr As DataRow

        ' Without this guard, Rows(0) would throw on an empty settings table.
        If modGlobals.SettingsData.dtGeneralSettings.Rows.Count > 0 Then
            drGeneralSettings = CType(modGlobals.SettingsData.dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        cmbSelectedPort.Enabled = False
        ' Item positions follow PortList order, so with ports COM1 and COM3 the indexes are 0 and
        ' 1 and the UDP entry is 2; SaveCustom stores this position, not the port name.
        For Each sp In modGlobals.PortList
            cmbSelectedPort.Items.Add(sp.PortName)
        Next
        ' The last entry, after the ports, is UDP (port index 9999); its text is hidden.
        cmbSelectedPort.Items.Add("")
        cmbSelectedPort.Text = ""
        cmbSelectedPort.SelectionStart = Len(cmbSelectedPort.Text)

#If OTHER_VERSION Then ' other version: a port name read from a table dsInstruments lacks; LoadCustom sets the port from the row
        For Each dr In modMain.dtInstruments.Rows
            If dr("") = "" Then
                cmbSelectedPort.Text = CStr(dr(""))
                cmbSelectedPort.SelectionStart = Len(cmbSelectedPort.Text)
                Exit For
            End If
        Next
#End If

        ' Runs last because its bounds check on the saved port index needs the combo items filled.
        LoadCustom()
    End Sub

    Private Sub SaveCustom()
        Dim row As dsInstruments.dtCustomRow
        Dim bFound As Boolean

        ' The first pass makes sure a row with this Tag as ID exists, so the second pass always
        ' finds one to update.
        bFound = False
        For Each row In modGlobals.InstrumentsData.dtCustom.Rows
            If row.ID = CStr(Me.Tag) Then
                bFound = True
                Exit For
            End If
        Next

        If Not bFound Then
            row = CType(modGlobals.InstrumentsData.dtCustom.NewRow(), dsInstruments.dtCustomRow)
            row.ID = CStr(Me.Tag)
            modGlobals.InstrumentsData.dtCustom.Rows.Add(row)
        End If

        Try
            For Each row In modGlobals.InstrumentsData.dtCustom.Rows
                If row.ID = CStr(Me.Tag) Then
                    row.ID = CStr(Me.Tag)
                    row.tbTag = ""
                    row.chkBurstMode = chkBurstMode.Checked
                    row.chkCheckSum = chkChecksum.Checked
                    row.cmbSelectedPort = cmbSelectedPort.SelectedIndex
                    ' The interval is stored as text, and LoadCustom turns it back with CDec.
                    row.tbInterval = CStr(tbInterval.Value)
                    row.tbAlt = tbAlt.Text
                    row.tbCourse = tbCourse.Text
                    row.tbVelocity = tbVelocity.Text
                    row.tbRudder = tbRudder.Text
                    ' Append is False, so the file is overwritten with the current sentences each
                    ' save.
                    Dim sw As StreamWriter = New StreamWriter(modGlobals.AppDataFolder.FullName & "" & Me.Text & "", False)
                    sw.Write(tbCustomSentences.Text)
                    sw.Close()
                    Exit For
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' Runs even if the row update threw, because that error is caught and shown.
        CommDrivers.WriteInstrumentsFile()
    End Sub

    Private Sub LoadCustom()
        Dim row As dsInstruments.dtCustomRow
        Dim sr As StreamReader

        ' Any exception, such as a missing sentence file, is dropped, and controls set before it
        ' keep their loaded values.
        Try
            For Each row In modGlobals.InstrumentsData.dtCustom.Rows
                If row.ID = CStr(Me.Tag) Then
                    chkBurstMode.Checked = row.chkBurstMode
                    tbInterval.Value = CDec(row.tbInterval)
                    chkChecksum.Checked = row.chkCheckSum
                    ' A saved index of 3 with only items 0 to 2 is skipped, leaving the combo's
                    ' selection unchanged.
                    If row.cmbSelectedPort < cmbSelectedPort.Items.Count Then cmbSelectedPort.SelectedIndex = row.cmbSelectedPort
                    tbAlt.Text = row.tbAlt
                    tbCourse.Text = row.tbCourse
                    tbVelocity.Text = row.tbVelocity
                    tbRudder.Text = row.tbRudder
                    ' The True argument lets the reader pick the encoding from a byte order mark.
                    sr = New StreamReader(CStr(modGlobals.AppDataFolder.FullName & "" & Me.Text & ""), True)
                    tbCustomSentences.Text = sr.ReadToEnd()
                    sr.Close()
                    tbCustomSentences.Select(Len(tbCustomSentences.Text), 0)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RemoveTreeNodes(ByVal node As TreeNode)
        Dim child As TreeNode
        Dim parts As String()

        ' Walking from last to first keeps Remove from shifting the children not yet visited, and
        ' the recursion still checks a removed node's descendants; "Custom1 COM3" matches a tab
        ' titled "Custom1".
        For i As Integer = node.Nodes.Count - 1 To 0 Step -1
            child = node.Nodes(i)
            parts = child.Text.Split(" "c)
            If parts(0) = Me.Text Then
                child.Remove()
            End If
            RemoveTreeNodes(child)
        Next
    End Sub

End Class
