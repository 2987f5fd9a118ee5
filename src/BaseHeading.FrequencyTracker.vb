' Saves and restores one heading's frequency-tracking settings for the tabbed document whose tab
' text names it, and keeps related controls in step. SaveHeading and LoadHeading map the same
' controls to and from the dtHeading row whose HeadingName equals Me.Text. SaveHeading creates
' that row if it is missing, then writes the whole instrument store through
' modMain.SaveInstruments. RefreshInstrumentHeadings rebuilds the parent instrument's heading list
' from the open document tabs, and LoadHeading restores the selected flag only when that list is
' non-empty. The other handlers set dependent checkboxes, expand matching tree nodes and fill
' txtInfo.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Imports TD
Imports System.Text

Partial Public Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

#Region "Private Methods"
    ''' <summary>
    ''' Set by HeadingInfo_Click and kept between clicks, so it holds the index last read from a
    ''' sender.
    ''' </summary>
    Private instrumentIndex As Integer


    ''' <summary>
    ''' Rebuilds the parent instrument's heading list from the main form's dock manager, keeping
    ''' only document-docked controls whose text starts with "DS". Clearing the list first drops
    ''' names of closed tabs. The result is False in every case.
    ''' </summary>
    Private Function RefreshInstrumentHeadings() As Boolean
        Dim dockIndex As Integer
        Dim dockControl As TD.SandDock.DockControl
        Dim dockControls() As TD.SandDock.DockControl

        Me.ParentInstrument.InstrumentHeading.Clear()
        dockControls = My.Forms.frmMain.SandDockManager1.GetDockControls()
        dockIndex = 0
        While dockIndex < dockControls.Length
            dockControl = dockControls(dockIndex)
            If dockControl.DockSituation = TD.SandDock.DockSituation.Document Then
                ' Mid on text shorter than two characters returns what exists, so a tab titled "D"
                ' never matches.
                If Mid(dockControl.Text, 1, 2) = "DS" Then
                    Me.ParentInstrument.InstrumentHeading.Add(dockControl.Text)
                    ' This runs on every match but always reads index 0, so ActiveHeading ends as
                    ' the first matching tab. If nothing matches, ActiveHeading keeps its old
                    ' value.
                    Me.ParentInstrument.ActiveHeading = CStr(Me.ParentInstrument.InstrumentHeading(0))
                End If
            End If
            dockIndex += 1
        End While
        Return False

    End Function

    ''' <summary>
    ''' Matches rows by comparing HeadingName with the tab text. The first loop only ensures a row
    ''' exists, so the second loop always finds a row to fill.
    ''' </summary>
    Private Sub SaveHeading()
        Dim headingRow As dsInstruments.dtHeadingRow
        Dim headingFound As Boolean

        headingFound = False
        For Each headingRow In modMain.dtHeading.Rows
            If headingRow.HeadingName = Me.Text Then
                headingFound = True
                Exit For
            End If
        Next
        If Not headingFound Then
            headingRow = modMain.dtHeading.NewdtHeadingRow()
            headingRow.HeadingName = Me.Text
            modMain.dtHeading.Rows.Add(headingRow)
        End If
        ' Any exception while copying control values is swallowed, so a partly written row can
        ' still be saved below.
        Try
            For Each headingRow In modMain.dtHeading.Rows
                If headingRow.HeadingName = Me.Text Then
                    headingRow.HeadingName = Me.Text
                    headingRow.Heading = ""
                    headingRow.HeadingMinFrequency = CDbl(nudMinFrequency.Value)
                    headingRow.HeadingMaxFrequency = CDbl(nudMaxFrequency.Value)
                    headingRow.HeadingStepFrequency = CDbl(nudStepFrequency.Value)
                    headingRow.Auto = chkAuto.Checked
                    headingRow.ActiveTracker = chkActiveTracker.Checked
                    headingRow.ActiveSetup = chkActiveSetup.Checked
                    headingRow.NeedPosition = chkNeedPosition.Checked
                    headingRow.NeedLostTracker = chkNeedLostTracker.Checked
                    headingRow.NeedCloseTracker = chkNeedCloseTracker.Checked
                    headingRow.NeedFingerprint = chkNeedFingerprint.Checked
                    headingRow.ActivePosition = chkActivePosition.Checked
                    headingRow.ActiveLostTracker = chkActiveLostTracker.Checked
                    headingRow.ActiveCloseTracker = chkActiveCloseTracker.Checked
                    headingRow.ActiveFingerprint = chkActiveFingerprint.Checked
                    headingRow.Pause = chkPause.Checked
                    headingRow.FingerprintBand = chkFingerprintBand.Checked
                    headingRow.HeadingSelected = chkHeadingSelected.Checked
                    headingRow.Mode = cboMode.SelectedIndex
                    headingRow.HeadingTime = CDbl(nudHeadingTime.Value)
                    headingRow.HeadingExists = chkHeadingExists.Checked
                    Exit For
                End If
            Next
        Catch ExceptionObject As Exception

        End Try
        ' Runs even when the copy above failed.
        modMain.SaveInstruments()
    End Sub

    ''' <summary>
    ''' Copies the matching row back into the controls. There is no Exit For, so if names repeat,
    ''' the last matching row wins. An exception from any field stops the fields after it but is
    ''' swallowed.
    ''' </summary>
    Private Sub LoadHeading()
        Try
            For Each headingRow As dsInstruments.dtHeadingRow In modMain.dtHeading.Rows
                If headingRow.HeadingName = Me.Text Then
                    nudMinFrequency.Value = CDec(headingRow.HeadingMinFrequency)
                    ' Step is assigned between min and max. NumericUpDown throws when Value falls
                    ' outside its Minimum and Maximum, and that would skip every field after this
                    ' one.
                    nudStepFrequency.Value = CDec(headingRow.HeadingStepFrequency)
                    nudMaxFrequency.Value = CDec(headingRow.HeadingMaxFrequency)
                    chkAuto.Checked = headingRow.Auto
                    chkActiveTracker.Checked = headingRow.ActiveTracker
                    chkActiveSetup.Checked = headingRow.ActiveSetup
                    chkNeedPosition.Checked = headingRow.NeedPosition
                    chkNeedLostTracker.Checked = headingRow.NeedLostTracker
                    chkNeedCloseTracker.Checked = headingRow.NeedCloseTracker
                    chkNeedFingerprint.Checked = headingRow.NeedFingerprint
                    chkActivePosition.Checked = headingRow.ActivePosition
                    chkFingerprintBand.Checked = headingRow.FingerprintBand
                    chkActiveLostTracker.Checked = headingRow.ActiveLostTracker
                    chkActiveCloseTracker.Checked = headingRow.ActiveCloseTracker
                    chkActiveFingerprint.Checked = headingRow.ActiveFingerprint
                    ' Reading a typed row column can throw, for example when it holds DBNull, so
                    ' this field falls back to False instead of aborting the rest of the load.
                    Try
                        chkPause.Checked = headingRow.Pause

                    Catch ExceptionObject As Exception
                        chkPause.Checked = False

                    End Try
                    ' With no headings collected by RefreshInstrumentHeadings, the selected flag
                    ' is forced off whatever the row says.
                    If Me.ParentInstrument.InstrumentHeading.Count > 0 Then
                        Try
                            chkHeadingSelected.Checked = headingRow.HeadingSelected

                        Catch ExceptionObject As Exception
                            chkHeadingSelected.Checked = False
                        End Try
                    Else
                        chkHeadingSelected.Checked = False
                    End If
                    chkHeadingExists.Checked = headingRow.HeadingExists
                    nudHeadingTime.Value = CDec(headingRow.HeadingTime)
                End If
            Next
        Catch ExceptionObject As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Walks the tree depth-first and expands every node at any level whose first space-separated
    ''' word equals the tab text. For example, "DS1 100" expands when Me.Text is "DS1". A tab text
    ''' that contains a space can never match.
    ''' </summary>
    Private Sub ExpandHeadingNodes(ByVal parentNode As System.Windows.Forms.TreeNode)
        Dim nameParts() As String

        For Each childNode As System.Windows.Forms.TreeNode In parentNode.Nodes
            nameParts = childNode.Text.Split(" "c)
            If nameParts(0) = Me.Text Then
                childNode.Expand()
            End If
            ExpandHeadingNodes(childNode)
        Next
    End Sub

    ''' <summary>
    ''' Checked: takes the step from SelectedBand and sets ActiveSetup if the band is a fingerprint
    ''' band, or NeedPosition if it is not. Unchecked: resets the step to 0 and sets ActiveSetup. It
    ''' only ever sets boxes to True and never clears them.
    ''' </summary>
    Private Sub FingerprintBand_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If chkFingerprintBand.Checked Then
            nudStepFrequency.Value = CDec(SelectedBand.StepFrequency)
            If CBool(SelectedBand.Fingerprint) Then
                chkActiveSetup.Checked = True
            Else
                chkNeedPosition.Checked = True
            End If
        Else
            nudStepFrequency.Value = 0
            chkActiveSetup.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' A non-empty mode text shows details of the instrument at the index taken from the sender.
    ''' Otherwise it shows the remote host, remote port and local port.
    ''' </summary>
    Private Sub HeadingInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim settingsText As StringBuilder
        Dim udpSettings As dsSettings.dtUDPsettingsRow
        Dim instrumentText As StringBuilder

        If cboMode.Text <> "" Then
            instrumentIndex = CInt(CallByName(sender, "", CallType.Get))
            instrumentText = New StringBuilder()
            instrumentText.Append(CallByName(modMain.Instruments(instrumentIndex), "", CallType.Get).ToString())
            instrumentText.Append("")
            instrumentText.Append(CallByName(modMain.Instruments(instrumentIndex), "", CallType.Get).ToString())
            instrumentText.Append("")
            instrumentText.Append(CallByName(modMain.Instruments(instrumentIndex), "", CallType.Get).ToString())
            instrumentText.Append("")
            instrumentText.Append(CallByName(modMain.Instruments(instrumentIndex), "", CallType.Get).ToString())
            txtInfo.Text = instrumentText.ToString()
        Else
            ' Requires at least one row in dtUDPsettings. Only the first row is read.
            udpSettings = CType(modMain.dtUDPsettings.Rows(0), dsSettings.dtUDPsettingsRow)
            settingsText = New StringBuilder()
            settingsText.Append(udpSettings.RemoteHost)
            settingsText.Append("")
            settingsText.Append(udpSettings.RemotePort)
            settingsText.Append("")
            settingsText.Append(udpSettings.LocalPort)
            txtInfo.Text = settingsText.ToString()
        End If
    End Sub
#End Region
End Class
