Option Explicit On

Imports System.IO
Imports System.IO.Ports
Imports System.Data

Partial Public Class BaseCustom
    Inherits TD.SandDock.UserTabbedDocument

    Private iDateLastInstrumentChange As Integer

    Private bClosingAccepted As Boolean

    ''' <summary>
    ''' With AutoSave the tab is saved without asking; AskSave then still prompts. Only Cancel keeps
    ''' the tab open.
    ''' </summary>
    Private Sub BaseCustom_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)
        Dim dlgResult As DialogResult

        If CBool(drGeneralSettings.AutoSaveCustom) Then
            bClosingAccepted = True
            timerCustom.Stop()
            modMain.UpdateInstrument(iDateLastInstrumentChange, Me.Text)
            SaveCustom()
        End If

        If CBool(drGeneralSettings.AskSaveCustom) Then
            dlgResult = MessageBox.Show("" & Me.Text & "", "", MessageBoxButtons.YesNoCancel)
            Select Case dlgResult
                Case DialogResult.Yes
                    bClosingAccepted = True
                    timerCustom.Stop()
                    modMain.UpdateInstrument(iDateLastInstrumentChange, Me.Text)
                    SaveCustom()
                Case DialogResult.No
                    bClosingAccepted = True
                    timerCustom.Stop()
                    modMain.UpdateInstrument(iDateLastInstrumentChange, Me.Text)
                Case DialogResult.Cancel
                    ' Exits before the Start button is disabled, so a cancelled close leaves it
                    ' enabled.
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

        My.Forms.frmMain.btnStartCustom.Enabled = False
    End Sub

    Private Sub BaseCustom_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim sp As SerialPort
        Dim dr As DataRow

        ' With no settings row, drGeneralSettings keeps whatever value it already had.
        If modMain.dtGeneralSettings.Rows.Count > 0 Then
            drGeneralSettings = CType(modMain.dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        cbPort.Enabled = False
        For Each sp In modMain.alSerialPorts
            cbPort.Items.Add(sp.PortName)
        Next
        ' The empty entry lets the user pick no port.
        cbPort.Items.Add("")
        cbPort.Text = ""
        cbPort.SelectionStart = Len(cbPort.Text)

        ' The first matching row sets the port; later matches are ignored.
        For Each dr In modMain.dtInstruments.Rows
            If dr("") = "" Then
                cbPort.Text = CStr(dr(""))
                cbPort.SelectionStart = Len(cbPort.Text)
                Exit For
            End If
        Next

        LoadCustom()
    End Sub

    Private Sub SaveCustom()
        Dim row As dsInstruments.dtCustomRow
        Dim bFound As Boolean

        bFound = False
        For Each row In modMain.dtCustom.Rows
            If row.Name = Me.Text Then
                bFound = True
                Exit For
            End If
        Next

        ' A missing row is added first, so the loop below always finds a row to fill.
        If Not bFound Then
            row = CType(modMain.dtCustom.NewRow(), dsInstruments.dtCustomRow)
            row.Name = Me.Text
            modMain.dtCustom.Rows.Add(row)
        End If

        Try
            For Each row In modMain.dtCustom.Rows
                If row.Name = Me.Text Then
                    row.Name = Me.Text
                    row.Info = ""
                    row.Active = chkActive.Checked
                    row.Checksum = chkChecksum.Checked
                    row.Port = cbPort.Text
                    ' CInt rounds halves to even, so an interval of 2.5 is stored as 2.
                    row.Interval = CInt(nudInterval.Value)
                    row.Alt = tbAlt.Text
                    row.Course = tbCourse.Text
                    row.Velocity = tbVelocity.Text
                    row.Rudder = tbRudder.Text
                    ' False overwrites the file instead of appending.
                    Dim sw As StreamWriter = New StreamWriter(modMain.diData.FullName & "" & Me.Text & "", False)
                    sw.Write(tbCustomText.Text)
                    sw.Close()
                    Exit For
                End If
            Next
        Catch ex As Exception
        End Try

        ' Runs even if the row update threw, because that error is caught.
        modMain.SaveInstruments()
    End Sub

    Private Sub LoadCustom()
        Dim row As dsInstruments.dtCustomRow
        Dim sr As StreamReader

        Try
            For Each row In modMain.dtCustom.Rows
                If row.Name = Me.Text Then
                    chkActive.Checked = row.Active
                    ' An interval outside the control's range throws here, and the catch skips the
                    ' remaining fields.
                    nudInterval.Value = CDec(row.Interval)
                    chkChecksum.Checked = row.Checksum
                    tbAlt.Text = row.Alt
                    tbCourse.Text = row.Course
                    tbVelocity.Text = row.Velocity
                    tbRudder.Text = row.Rudder
                    ' True lets the reader detect the encoding from a byte order mark.
                    sr = New StreamReader(modMain.diData.FullName & "" & Me.Text & "", True)
                    tbCustomText.Text = sr.ReadToEnd()
                    sr.Close()
                    tbCustomText.Select(Len(tbCustomText.Text), 0)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RemoveTreeNodes(ByVal node As TreeNode)
        Dim child As TreeNode
        Dim parts As String()

        For Each child In node.Nodes
            parts = child.Text.Split(" "c)
            ' Matches on the first space-separated word of the node text.
            If parts(0) = Me.Text Then
                child.Remove()
            End If
            RemoveTreeNodes(child)
        Next
    End Sub

End Class
