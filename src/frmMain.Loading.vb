' Loads the main window: it builds the title from the application version and licence state, loads
' settings and the instruments file, and sizes three numeric/trackbar control pairs from the
' general settings row. It then reopens the instruments named in the saved state and creates the
' send worker last. OpenInstrumentDocument keeps one tabbed document per instrument type and ID,
' using the document's Tag as the key. SandDock events tie in through two handlers: closing any
' dock control saves settings, and activating one records it in _activeDockControl.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Updated on every DockControlActivated event; it is Nothing until the first activation.
    ''' </summary>
    Private _activeDockControl As TD.SandDock.DockControl

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim settingsRow As dsSettings.dtGeneralSettingsRow
        Dim registeredTo As String
        Dim version As String
        Dim windowNames As String()
        Dim stateRow As dsSettings.dtStateSettingsRow

        ' When showLicForm is set, the splash stays open with its licence panel showing; otherwise
        ' it closes here.
        If splash.showLicForm Then
            splash.lblWait.Visible = False
            splash.pnlLicense.Visible = True
            splash.Button2.Visible = True
        Else
            splash.Close()
        End If

        version = My.Application.Info.Version.ToString
        Me.Text = "<string 4>" & version
        If level1() Then
            ' Registry.GetValue returns Nothing when the key or value is missing, so the title
            ' then ends with LicensedToText alone.
            registeredTo = DirectCast(My.Computer.Registry.GetValue("<string 5>", "<string 6>", Nothing), String)
            Me.Text = Me.Text & LicensedToText & registeredTo
        Else
            Me.Text = Me.Text & UnregisteredText
        End If

        ssStatus.Text = "<string 7>"
        LoadSettings()
        ReadInstrumentsFile()
        ssStatus.Text = ""

        ' Needs at least one general settings row after LoadSettings; if there is none, Rows(0)
        ' throws and the load stops.
        settingsRow = CType(SettingsData.dtGeneralSettings.Rows(0), dsSettings.dtGeneralSettingsRow)

        If settingsRow.IsudCCMaxVelocityNull Then
            udVelocityControl.Maximum = 10000
        Else
            udVelocityControl.Maximum = settingsRow.udCCMaxVelocity
        End If
        ' Value is reset to 0 before Minimum becomes the negated Maximum, giving a range symmetric
        ' about zero, e.g. 10000 gives -10000..10000.
        udVelocityControl.Value = 0
        udVelocityControl.Minimum = udVelocityControl.Maximum * -1
        trbVelocityControl.Maximum = CInt(udVelocityControl.Maximum)
        trbVelocityControl.Minimum = CInt(udVelocityControl.Minimum)
        ' The divisions yield Doubles and CInt rounds them: a maximum of 10000 gives steps of 100
        ' and 1000.
        trbVelocityControl.SmallChange = CInt(trbVelocityControl.Maximum / 100)
        trbVelocityControl.LargeChange = CInt(trbVelocityControl.Maximum / 10)

        If settingsRow.IsudCCMaxRudderNull Then
            udRudderControl.Maximum = 30
        Else
            udRudderControl.Maximum = settingsRow.udCCMaxRudder
        End If
        udRudderControl.Value = 0
        udRudderControl.Minimum = udRudderControl.Maximum * -1
        trbRudder.Maximum = CInt(udRudderControl.Maximum)
        trbRudder.Minimum = CInt(udRudderControl.Minimum)
        ' With the default maximum of 30, SmallChange is CInt(0.3) = 0 and LargeChange is 3.
        trbRudder.SmallChange = CInt(trbRudder.Maximum / 100)
        trbRudder.LargeChange = CInt(trbRudder.Maximum / 10)

        If settingsRow.IsudCCMaxAltitudeNull Then
            udAltitudeControl.Maximum = 30
        Else
            udAltitudeControl.Maximum = settingsRow.udCCMaxAltitude
        End If
        udAltitudeControl.Value = 0
        udAltitudeControl.Minimum = udAltitudeControl.Maximum * -1
        tbrAltitudeControl.Maximum = CInt(udAltitudeControl.Maximum)
        tbrAltitudeControl.Minimum = CInt(udAltitudeControl.Minimum)
        tbrAltitudeControl.SmallChange = CInt(tbrAltitudeControl.Maximum / 100)
        tbrAltitudeControl.LargeChange = CInt(tbrAltitudeControl.Maximum / 10)

        ' Any error while reopening instruments is swallowed, so the form still finishes loading.
        ' Unknown or empty IDs from the split are skipped.
        Try
            If SettingsData.dtStateSettings.Rows.Count > 0 Then
                stateRow = CType(SettingsData.dtStateSettings.Rows(0), dsSettings.dtStateSettingsRow)
                ' A null strAppsToRestore makes the typed row throw, and the Catch below swallows
                ' it, so no instrument is reopened.
                windowNames = stateRow.strAppsToRestore.Split(";"c)
                For Each windowName As String In windowNames
                    ReopenInstrument(windowName)
                Next
            End If
        Catch ex As Exception
        End Try

        ' The send engine starts last.
        CreateSendWorker()

    End Sub

    ''' <summary>
    ''' Opens the document of an instrument row, or selects its tab when that ID is open already:
    ''' one tab per instrument. Tag holds the row's ID and Text/TabText its caption.
    ''' </summary>
    Friend Function OpenInstrumentDocument(Of T As {TD.SandDock.UserTabbedDocument, New})(ByVal id As String, ByVal caption As String) As T
        Dim document As TD.SandDock.TabbedDocument
        ' Only controls in the Document situation are scanned, and each one is cast to
        ' TabbedDocument.
        For Each DocCont As TD.SandDock.DockControl In SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document)
            document = DirectCast(DocCont, TD.SandDock.TabbedDocument)
            ' A match needs both the type T and an equal Tag, so one ID under two document types
            ' opens two tabs.
            If TypeOf document Is T AndAlso CStr(document.Tag) = id Then
                document.Activate()
                Return DirectCast(document, T)
            End If
        Next

        Dim it As New T
        it.Tag = id
        it.Text = caption
        it.TabText = it.Text
        ' Shown through SandDockManager1, so it joins the set of controls scanned above on later
        ' calls.
        it.Show(SandDockManager1)
        it.Activate()
        Return it
    End Function

    Private Sub DockControl_Closing2(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles SandDockManager1.DockControlClosing

        ' Runs on every dock control close, whether it is a document or a tool window.
        SaveSettings()

    End Sub

    Private Sub DockControl_Selected(ByVal sender As Object, ByVal e As TD.SandDock.DockControlEventArgs) Handles SandDockManager1.DockControlActivated

        _activeDockControl = e.DockControl

    End Sub

End Class
