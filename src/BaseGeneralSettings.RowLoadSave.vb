' Moves the general settings between this tab's controls and the typed settings table. When the
' tab loads, row 0 is shown by matching each column name to a control of the same name anywhere on
' the tab. LoadSettings goes the other way: it writes control values into every row, some directly
' and some as strings through the Set helpers. Closing the tab turns the main form's
' general-settings entries back on.
Imports TD.SandDock
Partial Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument
    ''' <summary>
    ''' Becomes True once the tab starts closing and is not reset here.
    ''' </summary>
    Private changing As Boolean
    Private Sub BaseGeneralSettings_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        changing = True
        My.Forms.frmMain.GeneralSettingsToolStripMenuItem.Enabled = True
        My.Forms.frmMain.GeneralSettingsToolstripButton.Enabled = True
    End Sub

    ''' <summary>
    ''' Despite its name, this copies control values into the table, and every row gets the same
    ''' values. Any exception ends the copy silently, leaving later fields and rows unchanged.
    ''' </summary>
    Private Sub LoadSettings()
        Try
            For Each r As dsSettings.dtGeneralSettingsRow In SettingsData.dtGeneralSettings.Rows
#If OTHER_VERSION Then
                r.MagVarEast = cbUseMagneticVariation.Checked
#End If
                ' CInt rounds ties to the nearest even integer, so a spinner value of 2.5 is
                ' stored as 2.
                r.tbMagVar = CDec(tbMagVar.Value)
                r.rbMagVarEast = rbMagVarEast.Checked
                r.tbUTCoffset = CDec(tbUTCoffset.Value)
#If OTHER_VERSION Then
                r.UTCdefaultDate = rbUTCCurrDate.Checked
                r.UTCoffsetNegative = rbUTCoffsetNeg.Checked
                r.StyleDefaultTime = rbStyleDefaultTime.Checked
                r.StyleDefaultDate = rbStyleDefaultDate.Checked
                r.StyleAuto = rbStyleDetect.Checked
#End If
                r.rbKilometers = rbKilometers.Checked
                r.tbDiffAge = CInt(tbDiffAge.Value)
                r.tbDiffStation = CInt(tbDiffStation.Value)
                r.cmbLocalDatumCode = cmbLocalDatumCode.Text
                r.chkLogDateTime = chkLogDateTime.Checked
                r.chkLogObjectID = chkLogObjectId.Checked
                r.chkLogPort = chkLogPort.Checked
                r.tbLogFilePath = tbLogFilePath.Text
#If OTHER_VERSION Then
                r.LogInput = chkLogInput.Checked
                r.LogNumeric = chkLogNumeric.Checked
                r.LogString = chkLogString.Checked
                r.ExportTrackWaypoints = chkExportTrackPoints.Checked
                r.ExportCurrentPosition = chkExportCurrentPosition.Checked
                r.ExportTrack = chkExportTrack.Checked
                r.Lookupsfile = tbSitesFile.Text
                r.PrivateSitesFile = tbPrivateSitesFile.Text
                r.DetachUsingDimensions = chkUsedimensions.Checked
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
#End If
                r.udNoOfDecimalsLatLon = CInt(udNoOfDecimals.Value)
                ' The other controls of this tab, each into its own column.
                SetMagVarWest(r, CStr(rbMagVarWest.Checked))
                SetNauticalMiles(r, CStr(rbNauticalMiles.Checked))
                SetVersion220(r, CStr(rbVersion220.Checked))
                SetVersion230(r, CStr(rbVersion230.Checked))
                SetSubdivision(r, tbSubdivision.Text)
                SetRefDatumCode(r, cmbRefDatumCode.Text)
                SetLatOffset(r, CStr(tbLatOffset.Value))
                SetNS(r, cmbNS.Text)
                SetLonOffset(r, CStr(tblonOffset.Value))
                SetEW(r, cmbEW.Text)
                SetAltOffset(r, CStr(tbAltOffset.Value))
                SetCCMaxVelocity(r, CStr(udCCMaxVelocity.Value))
                SetCCMaxAltitude(r, CStr(udCCMaxAltitude.Value))
                SetCCMaxRudder(r, CStr(udCCMaxRudder.Value))
                SetSaveAlways(r, CStr(rbSaveAlways.Checked))
                SetSaveNever(r, CStr(rbSaveNever.Checked))
                SetSaveAsk(r, CStr(rbSaveAsk.Checked))
                r.udInitRange = CStr(udInitRange.Value)
                r.tbInitLatPos = tbInitLatPos.Text
                r.tbInitLonPos = tbInitLonPos.Text
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the stored row when the tab opens: each control shows the column of its own name
    ''' (udNoOfDecimals: udNoOfDecimalsLatLon); empty columns keep the control's default.
    ''' </summary>
    Private Sub ShowSettings(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' There must be at least one row, because indexing an empty table throws. Rows after the
        ' first are never shown.
        Dim r As dsSettings.dtGeneralSettingsRow = SettingsData.dtGeneralSettings(0)
        For Each column As DataColumn In r.Table.Columns
            ' Removing "LatLon" from anywhere in the column name gives the control name, which is
            ' searched through nested containers. Only the first match is used.
            Dim found() As Control = Me.Controls.Find(Replace(column.ColumnName, "LatLon", ""), True)
            ' Columns with no control of that name are skipped as well.
            If found.Length = 0 OrElse r.IsNull(column) Then Continue For
            If TypeOf found(0) Is NumericUpDown Then
                ' A value outside the spinner's Minimum to Maximum range throws here uncaught, and
                ' the remaining columns are then not shown.
                CType(found(0), NumericUpDown).Value = CDec(r(column))
            ElseIf TypeOf found(0) Is CheckBox OrElse TypeOf found(0) Is RadioButton Then
                ' Checked is set late-bound through CObj, which covers both control types.
                CObj(found(0)).Checked = CBool(r(column))
            Else
                ' Any other control, such as a text box or combo box, gets the column's string
                ' form.
                found(0).Text = CStr(r(column))
            End If
        Next
    End Sub

End Class
