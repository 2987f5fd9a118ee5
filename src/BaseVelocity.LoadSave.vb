Partial Public Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

    Private m_Closed As Boolean

    ''' <summary>
    ''' Lists the ports and then UDP, and fills the controls from this document's row (ID = Tag).
    ''' </summary>
    Private Sub BaseVelocity_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For Each sp As IO.Ports.SerialPort In modGlobals.PortList
            cmbSelectedPort.Items.Add(sp.PortName)
        Next
        ' The UDP entry carries the (hidden) text btnStart_Click compares with.
        cmbSelectedPort.Items.Add("STRING_1924")

        For Each row As dsInstruments.dtVelocityRow In modGlobals.InstrumentsData.dtVelocity.Rows
            If row.ID = CStr(Me.Tag) Then
                ' A missing value ends the loading; the remaining controls keep their defaults.
                Try
                    tbInterval.Value = CDec(row.tbInterval)
                    udWaterSpeedLong.Value = CDec(row.udWaterSpeedLong)
                    udWaterSpeedTrans.Value = CDec(row.udWaterSpeedTrans)
                    udGroundSpeedLong.Value = CDec(row.udGroundSpeedLong)
                    udGroundSpeedTrans.Value = CDec(row.udGroundSpeedTrans)
                    udSternSpeedWater.Value = CDec(row.udSternSpeedWater)
                    udSternSpeedGround.Value = CDec(row.udSternSpeedGround)
                    udOffset.Value = CDec(row.udOffset)
                    udTrip.Value = CDec(row.udTrip)
                    udTotal.Value = CDec(row.udTotal)
                    optNative.Checked = row.optNative
                    optII.Checked = row.optII
                    optP.Checked = row.optP
                    strP.Text = row.strP
                    chkVHW.Checked = row.chkVHW
                    chkVLW.Checked = row.chkVLW
                    chkVBW.Checked = row.chkVBW
                    chkChecksum.Checked = row.chkCheckSum
                    If row.cmbSelectedPort < cmbSelectedPort.Items.Count Then cmbSelectedPort.SelectedIndex = row.cmbSelectedPort
                    cmbWaterspeedValid.Text = row.cmbWaterspeedValid
                    cmbGroundSpeedValid.Text = row.cmbGroundSpeedValid
                    cmbSternSpeedWaterValid.Text = row.cmbSternSpeedWaterValid
                    cmbSternSpeedGroundValid.Text = row.cmbSternSpeedGroundValid
                Catch
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows the chosen port's parameters, or the UDP row's address and remote port.
    ''' </summary>
    Private Sub cmbSelectedPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        If cmbSelectedPort.SelectedIndex < modGlobals.PortList.Count Then
            m_intCurrentPort = cmbSelectedPort.SelectedIndex
            Dim sp As IO.Ports.SerialPort = modGlobals.PortList(m_intCurrentPort)
            lblPortParameters.Text = sp.PortName & "," & sp.BaudRate & "," & sp.Parity.ToString & "," & sp.DataBits & "," & sp.StopBits.ToString
        Else
            m_intCurrentPort = 9999
            lblPortParameters.Text = modGlobals.SettingsData.dtUDPsettings(0).tbIPaddress & "," & modGlobals.SettingsData.dtUDPsettings(0).tbRemotePort
        End If
    End Sub

    ''' <summary>
    ''' Writes the controls back to the document's row and saves the instruments file.
    ''' </summary>
    Private Sub OnSaveDoc(ByVal doc As BaseVelocity)
        For Each row As dsInstruments.dtVelocityRow In modGlobals.InstrumentsData.dtVelocity.Rows
            If row.ID = CStr(doc.Tag) Then
                row.tbInterval = CStr(doc.tbInterval.Value)
                row.udWaterSpeedLong = CStr(doc.udWaterSpeedLong.Value)
                row.udWaterSpeedTrans = CStr(doc.udWaterSpeedTrans.Value)
                row.udGroundSpeedLong = CStr(doc.udGroundSpeedLong.Value)
                row.udGroundSpeedTrans = CStr(doc.udGroundSpeedTrans.Value)
                row.udSternSpeedWater = CStr(doc.udSternSpeedWater.Value)
                row.udSternSpeedGround = CStr(doc.udSternSpeedGround.Value)
                row.udOffset = CStr(doc.udOffset.Value)
                row.udTrip = CStr(doc.udTrip.Value)
                row.udTotal = CStr(doc.udTotal.Value)
                row.optNative = doc.optNative.Checked
                row.optII = doc.optII.Checked
                row.optP = doc.optP.Checked
                row.strP = doc.strP.Text
                row.chkVHW = doc.chkVHW.Checked
                row.chkVLW = doc.chkVLW.Checked
                row.chkVBW = doc.chkVBW.Checked
                row.chkCheckSum = doc.chkChecksum.Checked
                row.cmbSelectedPort = doc.cmbSelectedPort.SelectedIndex
                row.cmbWaterspeedValid = doc.cmbWaterspeedValid.Text
                row.cmbGroundSpeedValid = doc.cmbGroundSpeedValid.Text
                row.cmbSternSpeedWaterValid = doc.cmbSternSpeedWaterValid.Text
                row.cmbSternSpeedGroundValid = doc.cmbSternSpeedGroundValid.Text
            End If
        Next
        CommDrivers.WriteInstrumentsFile()
    End Sub

End Class
