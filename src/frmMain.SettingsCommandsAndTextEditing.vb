Imports TD.SandDock

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Methods "

#Region " (Public) Event handlers "

    ''' <summary>
    ''' Opens a chosen speed log instrument, selecting its tab when it is open already.
    ''' </summary>
    Private Sub miwBaseVelocity_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVelocity.Click
        Dim row As DataRow = ChooseInstrument("VBW", InstrumentsData.dtVelocity, GetType(BaseVelocity), "Base Velocity")
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseVelocity)(CStr(row("ID")), InstrumentCaption(row))
    End Sub

    ''' <summary>
    ''' Opens a chosen custom sentences instrument, selecting its tab when it is open already.
    ''' </summary>
    Private Sub miwBaseCustom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCustom.Click
        Dim row As DataRow = ChooseInstrument("Custom", InstrumentsData.dtCustom, GetType(BaseCustom), "Base Custom")
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseCustom)(CStr(row("ID")), InstrumentCaption(row))
    End Sub

    ''' <summary>
    ''' The menu item and toolbar button do the same two steps, so any change here must be made in
    ''' both.
    ''' </summary>
    Private Sub miwSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommunicationsSettingsToolStripMenuItem.Click

        ' Disable the settings commands while the tab is shown.
        Me.CommunicationsSettingsToolStripMenuItem.Enabled = False
        ' OpenCommSettings does no search for an existing tab, so disabling both commands is what
        ' keeps this code from opening a second settings tab.
        Me.CommunicationsSettingsToolstripButton.Enabled = False

        ' Open the communication settings tab.
        Me.OpenCommSettings()

    End Sub

    Private Sub btnSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CommunicationsSettingsToolstripButton.Click

        ' Disable the settings commands while the tab is shown.
        Me.CommunicationsSettingsToolStripMenuItem.Enabled = False
        ' OpenCommSettings does no search for an existing tab, so disabling both commands is what
        ' keeps this code from opening a second settings tab.
        Me.CommunicationsSettingsToolstripButton.Enabled = False

        ' Open the communication settings tab.
        Me.OpenCommSettings()

    End Sub

    ''' <summary>
    ''' Always creates a new settings tab, with no lookup of an open one.
    ''' </summary>
    Private Sub OpenCommSettings()

        Dim stgPortCommunication As BaseCommSettings

        ' Let the user know something is happening.
        Me.ssStatus.Text = "Please wait..."

        ' Create a new Port Communication Settings tab.
        stgPortCommunication = New BaseCommSettings()

        ' Add the settings tab to the document view.
        stgPortCommunication.Manager = Me.SandDockManager1
        ' No search loop in this class matches this text, so an open settings tab is never brought
        ' forward by name.
        stgPortCommunication.Text = "Transmit Base Packet"
        stgPortCommunication.TabText = stgPortCommunication.Text

        ' Emphasise that the tab has been selected.
        stgPortCommunication.Open()

        ' Clear the status.
        Me.ssStatus.Text = ""

    End Sub

    ''' <summary>
    ''' Tools → General settings and its toolbar button: both are disabled while the tab is open
    ''' (the tab enables them again when it closes).
    ''' </summary>
    Private Sub GeneralSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GeneralSettingsToolStripMenuItem.Click, GeneralSettingsToolstripButton.Click
        Me.GeneralSettingsToolStripMenuItem.Enabled = False
        Me.GeneralSettingsToolstripButton.Enabled = False
        Me.OpenGeneralSettings()
    End Sub

    ''' <summary>
    ''' Opens the general settings tab, in the pattern of OpenCommSettings.
    ''' </summary>
    Private Sub OpenGeneralSettings()
        Dim stgGeneral As BaseGeneralSettings
        Me.ssStatus.Text = "Please wait..."
        stgGeneral = New BaseGeneralSettings()
        stgGeneral.Manager = Me.SandDockManager1
        stgGeneral.Text = "General settings"
        stgGeneral.TabText = stgGeneral.Text
        stgGeneral.Open()
        Me.ssStatus.Text = ""
    End Sub

#If OTHER_VERSION Then
    Private Sub miwLogging_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Used to open logging window.
        Me.frmLogging.Show()

    End Sub

    Private Sub miwManual_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Used to open manual window.
        Me.frmManual.Show()

    End Sub

    Private Sub miwAbout_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Used to open about window.
        Me.frmAbout.Show()

    End Sub

    Private Sub miwCode_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Used to open code window.
        Me.OpenCode()

    End Sub

    Private Sub miwNumeric_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Used to open numerical expression window.
        Me.OpenNumeric()

    End Sub

    Private Sub miwTest_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Used to open test window.
        Me.OpenTest()

    End Sub

    Private Sub miwFunction_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Used to open function window.
        Me.OpenRange()

    End Sub

    Private Sub miwScript_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Used to open script window.
        Me.OpenScript()

    End Sub
#End If

#End Region

#Region " (Public) Routines or Procedures "
    ' <summary>
    ' Undoes the last edit in the active text control of the
    ' active tab.
    ' </summary>
    Friend Sub ctlUndoText()

        ' Works on the active control of the active tabbed document, so a tabbed document is
        ' assumed to be active. RichTextBox, TextBox and MaskedTextBox are sibling types, so at
        ' most one branch runs. Any other control is left unchanged.
        Dim objRichTextBox As RichTextBox
        Dim objTextBox As TextBox
        Dim objMaskedTextBox As MaskedTextBox

        ' Is the active control a rich text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then

            objRichTextBox = New RichTextBox()
            objRichTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            objRichTextBox.Undo()

        End If

        ' Is the active control a text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is TextBox Then

            objTextBox = New TextBox()
            objTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, TextBox)
            objTextBox.Undo()

        End If

        ' Is the active control a masked text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then

            objMaskedTextBox = New MaskedTextBox()
            objMaskedTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            objMaskedTextBox.Undo()

        End If

    End Sub
    ' <summary>
    ' Cuts the selection of the active text control of the
    ' active tab.
    ' </summary>
    Friend Sub ctlCutText()

        ' Works on the active control of the active tabbed document, so a tabbed document is
        ' assumed to be active. At most one branch runs, and any other control type is left
        ' unchanged.
        Dim objRichTextBox As RichTextBox
        Dim objTextBox As TextBox
        Dim objMaskedTextBox As MaskedTextBox

        ' Is the active control a rich text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then

            objRichTextBox = New RichTextBox()
            objRichTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            objRichTextBox.Cut()

        End If

        ' Is the active control a text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is TextBox Then

            objTextBox = New TextBox()
            objTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, TextBox)
            objTextBox.Cut()

        End If

        ' Is the active control a masked text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then

            objMaskedTextBox = New MaskedTextBox()
            objMaskedTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            objMaskedTextBox.Cut()

        End If

    End Sub
    ' <summary>
    ' Copies the selection of the active text control of the
    ' active tab.
    ' </summary>
    Friend Sub ctlCopyText()

        ' Works on the active control of the active tabbed document, so a tabbed document is
        ' assumed to be active. Controls other than the three text types are ignored.
        Dim objRichTextBox As RichTextBox
        Dim objSecondRichTextBox As RichTextBox
        Dim objTextBox As TextBox
        Dim objMaskedTextBox As MaskedTextBox

        ' Is the active control a rich text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then

            objRichTextBox = New RichTextBox()
            objRichTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            objRichTextBox.Copy()

        End If

        ' Is the active control a rich text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then

            objSecondRichTextBox = New RichTextBox()
            objSecondRichTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            objSecondRichTextBox.Copy()

        End If

        ' Is the active control a text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is TextBox Then

            objTextBox = New TextBox()
            objTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, TextBox)
            objTextBox.Copy()

        End If

        ' Is the active control a masked text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then

            objMaskedTextBox = New MaskedTextBox()
            objMaskedTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            objMaskedTextBox.Copy()

        End If

    End Sub
    ' <summary>
    ' Blanks the active text control of the active tab.
    ' </summary>
    Friend Sub ctlClearText()

        ' Works on the active control of the active tabbed document, so a tabbed document is
        ' assumed to be active. Controls other than the three text types are ignored.
        Dim objRichTextBox As RichTextBox
        Dim objSecondRichTextBox As RichTextBox
        Dim objTextBox As TextBox
        Dim objMaskedTextBox As MaskedTextBox

        ' Is the active control a rich text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then

            objRichTextBox = New RichTextBox()
            objRichTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            objRichTextBox.Clear()

        End If

        ' Is the active control a rich text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then

            objSecondRichTextBox = New RichTextBox()
            objSecondRichTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            objSecondRichTextBox.Clear()

        End If

        ' Is the active control a text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is TextBox Then

            objTextBox = New TextBox()
            objTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, TextBox)
            objTextBox.Clear()

        End If

        ' Is the active control a masked text box?
        If TypeOf Me.SandDockManager1.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then

            objMaskedTextBox = New MaskedTextBox()
            objMaskedTextBox = CType(Me.SandDockManager1.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            objMaskedTextBox.Clear()

        End If

    End Sub
#End Region

#End Region

End Class
