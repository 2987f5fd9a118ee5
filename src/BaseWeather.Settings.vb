Partial Public Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

    Friend Const DOCK_TITLE As String = "Weather"

    ''' <summary>
    ''' Loads the dtWeather row whose ID is this document's Tag into the controls (the port is
    ''' chosen in Me_Load). With no such row the controls keep their values.
    ''' </summary>
    Private Sub ShowWeather()
        For Each dr As dsInstruments.dtWeatherRow In modGlobals.InstrumentsData.dtWeather.Rows
            If dr.ID = Me.Tag AndAlso Not dr.IsudWindSpeedNull Then
                udWindSpeed.Value = dr.udWindSpeed
                optKnots.Checked = dr.optKnots
                optMeters.Checked = dr.optMeters
                optKM.Checked = dr.optKM
                udRandomVar.Value = dr.udRandomVar
                udWindAngle.Value = dr.udWindAngle
                optWindAngleTrue.Checked = dr.optWindAngleTrue
                optWindAngleRelative.Checked = dr.optWindAngleRelative
                udRandomWindShift.Value = dr.udRandomWindShift
                udWaterTemperature.Value = dr.udWaterTemperature
                optWI.Checked = dr.optWI
                optII.Checked = dr.optII
                optP.Checked = dr.optP
                strP.Text = dr.strP
                chkMWD.Checked = dr.chkMWD
                chkMWV.Checked = dr.chkMWV
                chkVWR.Checked = dr.chkVWR
                chkVWT.Checked = dr.chkVWT
                chkMTW.Checked = dr.chkMTW
                tbInterval.Value = dr.tbInterval
                chkChecksum.Checked = dr.chkCheckSum
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the controls back into the dtWeather row whose ID is this document's Tag, then
    ''' writes the instruments file. With no such row nothing is copied.
    ''' </summary>
    Private Sub SaveSettings()
        For Each dr As dsInstruments.dtWeatherRow In modGlobals.InstrumentsData.dtWeather.Rows
            If dr.ID = Me.Tag Then
                dr.udWindSpeed = udWindSpeed.Value
                dr.optKnots = optKnots.Checked
                dr.optMeters = optMeters.Checked
                dr.optKM = optKM.Checked
                dr.udRandomVar = udRandomVar.Value
                dr.udWindAngle = udWindAngle.Value
                dr.optWindAngleTrue = optWindAngleTrue.Checked
                dr.optWindAngleRelative = optWindAngleRelative.Checked
                dr.udRandomWindShift = udRandomWindShift.Value
                dr.udWaterTemperature = udWaterTemperature.Value
                dr.optWI = optWI.Checked
                dr.optII = optII.Checked
                dr.optP = optP.Checked
                dr.strP = strP.Text
                dr.chkMWD = chkMWD.Checked
                dr.chkMWV = chkMWV.Checked
                dr.chkVWR = chkVWR.Checked
                dr.chkVWT = chkVWT.Checked
                dr.chkMTW = chkMTW.Checked
                dr.tbInterval = tbInterval.Value
                ' The port is stored as its PortList index, or 9999 for UDP.
                dr.cmbSelectedPort = If(cmbSelectedPort.Text = "UDP", 9999, cmbSelectedPort.SelectedIndex)
                dr.chkCheckSum = chkChecksum.Checked
                Exit For
            End If
        Next
        CommDrivers.WriteInstrumentsFile()
    End Sub

End Class
