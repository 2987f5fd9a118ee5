Imports TD.SandDock
Partial Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument
    Private changing As Boolean
    ''' <summary>
    ''' Runs when the tab closes: it sets the flag, then re-enables the main window's menu item and
    ''' toolbar button for general settings.
    ''' </summary>
    Private Sub BaseGeneralSettings_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)
        changing = True
        My.Forms.frmMain.mnuGeneralSettings.Enabled = True
        My.Forms.frmMain.tsbGeneralSettings.Enabled = True
    End Sub

    ''' <summary>
    ''' Despite its name, this copies the current control values into every row of the settings
    ''' table, so all rows end up identical. An empty table stores nothing.
    ''' </summary>
    Private Sub LoadSettings()
        Try
            For Each r As dsSettings.dtGeneralSettingsRow In DisplaySettingsFromDTToTable.Rows
                r.MagVarEast = cbUseMagneticVariation.Checked
                r.MagVar = CDec(tbMagVar.Value)
                r.MagVarNorth = rbMagVarEast.Checked
                ' NumericUpDown.Value is already Decimal, so CDec keeps any fractional offset,
                ' e.g. 5.5 stays 5.5.
                r.UTCoffset = CDec(tbUTCoffset.Value)
                r.UTCdefaultDate = rbUTCCurrDate.Checked
                r.UTCoffsetNegative = rbUTCoffsetNeg.Checked
                r.StyleDefaultTime = rbStyleDefaultTime.Checked
                r.StyleDefaultDate = rbStyleDefaultDate.Checked
                r.StyleAuto = rbStyleDetect.Checked
                r.DistanceKilometers = rbKilometers.Checked
                ' CInt rounds half to even, so if the control allows decimals, 2.5 is stored as 2
                ' and 3.5 as 4.
                r.DiffAge = CInt(tbDiffAge.Value)
                r.DiffStation = CInt(tbDiffStation.Value)
                ' Text is used rather than the selected item, so anything typed into the combo box
                ' is stored as is.
                r.DatumCode = cmbLocalDatumCode.Text
                r.LogDateTime = chkLogDateTime.Checked
                r.LogObjectID = chkLogObjectId.Checked
                r.LogPortNo = chkLogPort.Checked
                ' Path and file names are stored exactly as typed. An empty box stores an empty
                ' string.
                r.LogFilePath = tbLogFilePath.Text
                r.LogInput = chkLogInput.Checked
                r.LogNumeric = chkLogNumeric.Checked
                r.LogString = chkLogString.Checked
                r.ExportTrackWaypoints = chkExportTrackPoints.Checked
                r.ExportCurrentPosition = chkExportCurrentPosition.Checked
                r.ExportTrack = chkExportTrack.Checked
                r.Lookupsfile = tbSitesFile.Text
                r.PrivateSitesFile = tbPrivateSitesFile.Text
                r.DetachUsingDimensions = chkUsedimensions.Checked
                ' The dimensions keep the control's Decimal value with no rounding.
                r.DetachedWth = udWth.Value
                r.DetachedHt = udHt.Value
                r.AutoCallUp = chkAutoCallup.Checked
                r.GeoNamesUsername = tbGeoNames.Text
                r.BoatName = tbBoatName.Text
                r.Contact = tbContact.Text
                r.CollapsePenPositions = chkCollapsePositions.Checked
                r.GeoNames = rbGeonames.Checked
                r.Anm2 = rbANM2.Checked
                r.FurunoAIS = rbFuruno.Checked
                r.Index = chkSaveIndex.Checked
                r.DecimalDegrees = rbDecimalDegrees.Checked
                r.DegreesDecimalMinutes = rbDegreesandDecimalMinutes.Checked
                r.DegreesMinutesSeconds = rbDegreesMinutesSeconds.Checked
                r.LatAndLon = rbLatitudeAndLongitude.Checked
                r.LongAndLat = rbLongitudeAndLatitude.Checked
                ' The decimal count goes through the same CInt rounding as the differential
                ' fields.
                r.NoOfDecimals = CInt(udNoOfDecimals.Value)
            Next
        Catch ex As Exception
        End Try
    End Sub

End Class
