' Keeps one row per GPS alias in the dtGPS table of dsInstruments in step with this document's
' form controls. UpdateInstrumentsGrid finds or creates the row whose GPSAlias equals Me.Alias,
' copies the controls into it and then calls SaveInstruments. LoadInstrument walks the same table
' and writes the stored values back into the controls. Most combo boxes are stored as their
' SelectedIndex in string form and read back with CInt, so the two methods must keep the same
' field-to-control pairing. FindAntennaTree removes tree nodes whose text starts with this alias.
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Threading.Thread

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Copies the current control values into this alias's dtGPS row, creating the row first if
    ''' needed, then persists the whole table through SaveInstruments.
    ''' </summary>
    Private Sub UpdateInstrumentsGrid()
        Dim dtInstrument As dsInstruments.dtGPSRow
        Dim iRow As Integer = 0

        ' Set to True once a row with this alias is found, so a second row is never added for the
        ' same alias.
        Dim bln As Boolean = False

        ' Linear scan that stops at the first matching row; it only establishes existence, because
        ' the row is found again in the loop below.
        For Each dtInstrument In dsInstruments.dtGPS.Rows
            If dtInstrument.GPSAlias = Me.Alias Then
                bln = True
                Exit For
            End If
        Next

        If Not bln Then
            ' The new row is added with only its alias set; the copy loop below finds it by that
            ' alias and fills in the other columns.
            dtInstrument = CType(dsInstruments.dtGPS.NewRow(), dsInstruments.dtGPSRow)
            dtInstrument.GPSAlias = Me.Alias
            dsInstruments.dtGPS.Rows.Add(dtInstrument)
        End If

        ' Any exception during the copy is swallowed, so fields assigned before the failing one
        ' keep their new values, later ones keep their old values, and SaveInstruments still runs.
        Try
            For Each dtInstrument In dsInstruments.dtGPS.Rows
                If dtInstrument.GPSAlias = Me.Alias Then
                    dtInstrument.GPSAlias = Me.Alias
                    dtInstrument.GPSNotes = ""
                    dtInstrument.GPSInstrumentData = Me.InstrumentData.Alias
                    dtInstrument.GPSAntennaType = Me.AntennaData.Alias
                    dtInstrument.GPSAntennaHeight = Me.txtAntennaHeight.Text
                    dtInstrument.GPSLatitude = Me.txtLatitude.Text
                    dtInstrument.GPSLongitude = Me.txtLongitude.Text
                    dtInstrument.GPSEpoch = CInt(Me.nudEpoch.Value)
                    dtInstrument.GPSLocalIndex = CInt(Me.nudAntennaLocalIndex.Value)
                    ' SelectedIndex is stored as text, so no selection is saved as "-1";
                    ' LoadInstrument turns it back with CInt, and -1 clears the selection again.
                    dtInstrument.GPSPositioningMethod = CStr(Me.cboPositioningMethod.SelectedIndex)
                    dtInstrument.GPSHeight = Me.txtHeight.Text
                    dtInstrument.GPSAntennaFile = Me.dlgAntennaFile.FileName
                    dtInstrument.GPSProcessingMode = CStr(Me.cboProcessingMode.SelectedIndex)
                    dtInstrument.GPSIntialization = CStr(Me.cboIntialization.SelectedIndex)
                    dtInstrument.GPSQualityControl = CStr(Me.cboQualityControl.SelectedIndex)
                    dtInstrument.GPSLeastSquareMode = CStr(Me.cboLeastSquare.SelectedIndex)
                    dtInstrument.GPSGeoidType = CStr(Me.cboGeoidType.SelectedIndex)
                    dtInstrument.GPSAbsoluteReltiveFlag = Me.rdoAbsolute.Checked
                    dtInstrument.GPSGps2DgpsModeFlag = Me.rdoDgpsMode.Checked
                    ' The Boolean is stored as the string "True" or "False", and LoadInstrument
                    ' reverses it with CBool.
                    dtInstrument.GPSheightMeasuredInYards = CStr(Me.rdoHeightInFoot.Checked)
                    dtInstrument.GPSinitPosChkEnabled = Me.rdoSeedPosition.Checked
                    dtInstrument.GpsbasePosition = Me.rdoBasePosition.Checked
                    dtInstrument.GPSexternalDgpsPosition = Me.rdoExternalDgpsPosition.Checked
                    ' These two combos go through GetComboValue here and SetComboValue on load
                    ' instead of an index, so both helpers must agree on the stored form.
                    dtInstrument.GPSMeasurementMethod = GetComboValue(Me.cboMeasurementMethod)
                    dtInstrument.GPSModeType = GetComboValue(Me.cboModeType)
                    dtInstrument.GPSNorthCoordinate = Me.txtNorthingCoordinate.Text
                    dtInstrument.GPSEastCoordinate = Me.txtEastingCoordinate.Text
                    dtInstrument.GPSNorthOffset = Me.txtNorthingOffset.Text
                    dtInstrument.GPSEastOffset = Me.txtEastingOffset.Text
                    dtInstrument.GPSCheckSum = Me.chkChecksum.Checked
                    dtInstrument.GPSConfidenceLevel = CStr(Me.cboConfidenceLevel.SelectedIndex)
                    dtInstrument.GPSSorting = CStr(Me.cboSorting.SelectedIndex)
                    ' These combos keep their free Text rather than an index, so typed values not
                    ' in the list survive a save and reload.
                    dtInstrument.GPSHRMS = Me.cboStdDevHorizontal.Text
                    dtInstrument.GPSVRMS = Me.cboStdDevVertical.Text
                    dtInstrument.GPSGeoidHeightMsl = Me.cboGeoidHeight.Text
                    dtInstrument.GPSVectorNorth = Me.cboVectorNorthing.Text
                    dtInstrument.GPSVectorEast = Me.cboVectorEasting.Text
                    dtInstrument.GPSVectorUp = Me.cboVectorUp.Text
                    dtInstrument.GPSHorizontalAccuracy = Me.cboHorizontalAccuracy.Text
                    dtInstrument.GPSRotationAngle = Me.cboRotationAngle.Text
                    dtInstrument.GPSMapScale = Me.cboMapScaleFactor.Text
                    dtInstrument.GPSReferenceHeight = Me.cboReferenceHeight.Text
                    dtInstrument.GPSConstrained = Me.chkConstrained.Checked
                    dtInstrument.GPSBasExtract = Me.chkBasExtract.Checked
                    dtInstrument.GPSGcpExtract = Me.chkGcpExtract.Checked
                    dtInstrument.GPSRTSEnable = Me.chkRTSEnable.Checked
                    dtInstrument.GPSDTREnable = Me.chkDTREnable.Checked
                    dtInstrument.GpsDgpsIoDecode = Me.chkDgpsIoDecode.Checked
                    dtInstrument.GPSPosQuality = Me.chkPosQuality.Checked
                    dtInstrument.GPSBasFile = Me.dlgBasFile.FileName
                    ' Only the first row with this alias is updated; any later duplicate rows keep
                    ' their old data.
                    Exit For
                End If
            Next
        Catch ex As Exception

        End Try

        ' Persists the table even when no match was found or the copy above failed partway.
        SaveInstruments()

    End Sub

    ''' <summary>
    ''' Restores the controls from every row whose GPSAlias matches Me.Alias. With no match the
    ''' controls stay unchanged. With duplicates the loop does not exit, so the last matching row
    ''' wins.
    ''' </summary>
    Private Sub LoadInstrument()
        Dim dtInstrument As dsInstruments.dtGPSRow

        ' A bad stored value, for example a non-numeric index string or an index outside the
        ' combo's item range, raises an exception. It is swallowed here, so every later control in
        ' the sequence keeps its previous value.
        Try
            For Each dtInstrument In dsInstruments.dtGPS.Rows
                If dtInstrument.GPSAlias = Me.Alias Then
                    Me.InstrumentData.Alias = dtInstrument.GPSInstrumentData
                    Me.AntennaData.Alias = dtInstrument.GPSAntennaType
                    Me.txtAntennaHeight.Text = dtInstrument.GPSAntennaHeight
                    Me.txtLatitude.Text = dtInstrument.GPSLatitude
                    Me.txtLongitude.Text = dtInstrument.GPSLongitude
                    ' NumericUpDown.Value rejects values outside Minimum..Maximum with an
                    ' exception, which ends the restore at this point.
                    Me.nudEpoch.Value = CDec(dtInstrument.GPSEpoch)
                    Me.nudAntennaLocalIndex.Value = CDec(dtInstrument.GPSLocalIndex)
                    Me.cboPositioningMethod.SelectedIndex = CInt(dtInstrument.GPSPositioningMethod)
                    Me.txtHeight.Text = dtInstrument.GPSHeight
                    Me.dlgAntennaFile.FileName = dtInstrument.GPSAntennaFile
                    Me.cboProcessingMode.SelectedIndex = CInt(dtInstrument.GPSProcessingMode)
                    Me.cboIntialization.SelectedIndex = CInt(dtInstrument.GPSIntialization)
                    Me.cboQualityControl.SelectedIndex = CInt(dtInstrument.GPSQualityControl)
                    Me.cboLeastSquare.SelectedIndex = CInt(dtInstrument.GPSLeastSquareMode)
                    Me.cboGeoidType.SelectedIndex = CInt(dtInstrument.GPSGeoidType)
                    Me.rdoAbsolute.Checked = dtInstrument.GPSAbsoluteReltiveFlag
                    Me.rdoDgpsMode.Checked = dtInstrument.GPSGps2DgpsModeFlag
                    Me.rdoHeightInFoot.Checked = CBool(dtInstrument.GPSheightMeasuredInYards)
                    SetComboValue(dtInstrument.GPSMeasurementMethod, Me.cboMeasurementMethod)
                    SetComboValue(dtInstrument.GPSModeType, Me.cboModeType)
                    Me.txtNorthingCoordinate.Text = dtInstrument.GPSNorthCoordinate
                    Me.txtEastingCoordinate.Text = dtInstrument.GPSEastCoordinate
                    Me.txtNorthingOffset.Text = dtInstrument.GPSNorthOffset
                    Me.txtEastingOffset.Text = dtInstrument.GPSEastOffset
                    Me.chkChecksum.Checked = dtInstrument.GPSCheckSum
                    Me.cboConfidenceLevel.SelectedIndex = CInt(dtInstrument.GPSConfidenceLevel)
                    Me.cboStdDevHorizontal.Text = dtInstrument.GPSHRMS
                    Me.cboStdDevVertical.Text = dtInstrument.GPSVRMS
                    Me.cboGeoidHeight.Text = dtInstrument.GPSGeoidHeightMsl
                    Me.cboVectorNorthing.Text = dtInstrument.GPSVectorNorth
                    Me.cboVectorEasting.Text = dtInstrument.GPSVectorEast
                    Me.cboVectorUp.Text = dtInstrument.GPSVectorUp
                    Me.cboHorizontalAccuracy.Text = dtInstrument.GPSHorizontalAccuracy
                    Me.cboRotationAngle.Text = dtInstrument.GPSRotationAngle
                    Me.cboMapScaleFactor.Text = dtInstrument.GPSMapScale
                    Me.cboReferenceHeight.Text = dtInstrument.GPSReferenceHeight
                    Me.chkConstrained.Checked = dtInstrument.GPSConstrained
                    Me.chkBasExtract.Checked = dtInstrument.GPSBasExtract
                    Me.chkGcpExtract.Checked = dtInstrument.GPSGcpExtract
                    Me.chkRTSEnable.Checked = dtInstrument.GPSRTSEnable
                    Me.chkDTREnable.Checked = dtInstrument.GPSDTREnable
                    Me.chkDgpsIoDecode.Checked = dtInstrument.GpsDgpsIoDecode
                    Me.chkPosQuality.Checked = dtInstrument.GPSPosQuality
                    Me.dlgBasFile.FileName = dtInstrument.GPSBasFile
                    ' The three position radios are assigned last and in this order; if they share
                    ' a container, setting one to True clears the others, so the last True value
                    ' wins.
                    Me.rdoSeedPosition.Checked = dtInstrument.GPSinitPosChkEnabled
                    Me.rdoBasePosition.Checked = dtInstrument.GpsbasePosition
                    Me.rdoExternalDgpsPosition.Checked = dtInstrument.GPSexternalDgpsPosition
                    ' Sorting is restored after all other fields, so a failure anywhere above also
                    ' leaves it untouched.
                    Me.cboSorting.SelectedIndex = CInt(dtInstrument.GPSSorting)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Recursively removes every descendant of e whose text, split on spaces, has a first token
    ''' equal to Me.Alias; for example, "GPS1 antenna" matches alias "GPS1".
    ''' </summary>
    Private Sub FindAntennaTree(ByVal e As TreeNode)
        Dim xx As TreeNode, strNode() As String
        ' Iterates backwards so that removing node i does not shift the indexes of children not
        ' yet visited.
        For i As Integer = e.Nodes.Count - 1 To 0 Step -1
            xx = e.Nodes(i)
            strNode = xx.Text.Split(" "c)
            If strNode(0) = Me.Alias Then
                xx.Remove()
            End If
            ' Recurses into every child, matched or not, so matching nodes are found at any depth
            ' below e.
            FindAntennaTree(xx)
        Next
    End Sub
End Class
