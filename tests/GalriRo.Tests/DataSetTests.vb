' Both typed DataSets are written with their schema and read back into a new instance,
' as the program keeps them; every table must come back through its typed property.
Public Class DataSetTests

    Private Shared Function RoundTrip(Of T As {DataSet, New})(ds As T) As T
        Dim path As String = IO.Path.GetTempFileName()
        Try
            ds.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim back As New T()
            back.ReadXml(path, XmlReadMode.ReadSchema)
            Return back
        Finally
            IO.File.Delete(path)
        End Try
    End Function

    <Fact>
    Public Sub InstrumentRowsOfEveryTableSurviveXmlWithSchema()
        Dim ds As New dsInstruments()
        Dim gps = ds.dtGPS.NewdtGPSRow() : gps.ID = "G1" : gps.Description = "gps" : gps.chkGGA = True : ds.dtGPS.AdddtGPSRow(gps)
        Dim tgt = ds.dtTarget.NewdtTargetRow() : tgt.ID = "T1" : tgt.tbName = "tgt" : tgt.AtoNStatus = 7 : ds.dtTarget.AdddtTargetRow(tgt)
        Dim wea = ds.dtWeather.NewdtWeatherRow() : wea.ID = "W1" : wea.tbTag = "wea" : wea.cmbSelectedPort = 3 : ds.dtWeather.AdddtWeatherRow(wea)
        Dim snd = ds.dtSounder.NewdtSounderRow() : snd.ID = "S1" : snd.tbTag = "snd" : snd.optFathoms = True : ds.dtSounder.AdddtSounderRow(snd)
        Dim hdg = ds.dtHeading.NewdtHeadingRow() : hdg.ID = "H1" : hdg.tbTag = "hdg" : hdg.chkROT = True : ds.dtHeading.AdddtHeadingRow(hdg)
        Dim vel = ds.dtVelocity.NewdtVelocityRow() : vel.ID = "V1" : vel.tbTag = "vel" : vel.udWaterSpeedLong = "12.5" : ds.dtVelocity.AdddtVelocityRow(vel)
        Dim rad = ds.dtRadar.NewdtRadarRow() : rad.ID = "R1" : rad.tbTag = "rad" : rad.strP = "PX" : ds.dtRadar.AdddtRadarRow(rad)
        Dim cus = ds.dtCustom.NewdtCustomRow() : cus.ID = "C1" : cus.tbTag = "cus" : cus.chkBurstMode = True : ds.dtCustom.AdddtCustomRow(cus)

        Dim back As dsInstruments = RoundTrip(ds)

        Assert.Equal(Of Object)({"G1", "gps", True}, {back.dtGPS(0).ID, back.dtGPS(0).Description, back.dtGPS(0).chkGGA})
        Assert.Equal(Of Object)({"T1", "tgt", CByte(7)}, {back.dtTarget(0).ID, back.dtTarget(0).tbName, back.dtTarget(0).AtoNStatus})
        Assert.Equal(Of Object)({"W1", "wea", 3}, {back.dtWeather(0).ID, back.dtWeather(0).tbTag, back.dtWeather(0).cmbSelectedPort})
        Assert.Equal(Of Object)({"S1", "snd", True}, {back.dtSounder(0).ID, back.dtSounder(0).tbTag, back.dtSounder(0).optFathoms})
        Assert.Equal(Of Object)({"H1", "hdg", True}, {back.dtHeading(0).ID, back.dtHeading(0).tbTag, back.dtHeading(0).chkROT})
        Assert.Equal(Of Object)({"V1", "vel", "12.5"}, {back.dtVelocity(0).ID, back.dtVelocity(0).tbTag, back.dtVelocity(0).udWaterSpeedLong})
        Assert.Equal(Of Object)({"R1", "rad", "PX"}, {back.dtRadar(0).ID, back.dtRadar(0).tbTag, back.dtRadar(0).strP})
        Assert.Equal(Of Object)({"C1", "cus", True}, {back.dtCustom(0).ID, back.dtCustom(0).tbTag, back.dtCustom(0).chkBurstMode})
    End Sub

    <Fact>
    Public Sub SettingsRowsOfEveryTableSurviveXmlWithSchema()
        Dim ds As New dsSettings()
        ds.dtCommSettings.AdddtCommSettingsRow("COM3", "4800", "8", "None", "One", "True", "")
        Dim gen = ds.dtGeneralSettings.NewdtGeneralSettingsRow() : gen.tbMagVar = "2.5" : ds.dtGeneralSettings.AdddtGeneralSettingsRow(gen)
        ds.dtUDPsettings.AdddtUDPsettingsRow("127.0.0.1", "10110", "10111")
        ds.dtStateSettings.AdddtStateSettingsRow("frmGPS")

        Dim back As dsSettings = RoundTrip(ds)

        Assert.Equal(Of Object)({"COM3", "4800", "8", "None"}, {back.dtCommSettings(0).PortName, back.dtCommSettings(0).BaudRate, back.dtCommSettings(0).DataBits, back.dtCommSettings(0).Parity})
        Assert.Equal("2.5", back.dtGeneralSettings(0).tbMagVar)
        Assert.Equal(Of Object)({"127.0.0.1", "10111"}, {back.dtUDPsettings(0).tbIPaddress, back.dtUDPsettings(0).tbRemotePort})
        Assert.Equal("frmGPS", back.dtStateSettings(0).strAppsToRestore)
    End Sub

End Class
