' Handles the main form's Edit commands, the context menu for dock windows, and shutdown. The Edit
' handlers act on the focused control of the active tabbed document, reached through
' ActiveTextBox. A right-click on a dock window stores that window in _activeDockControl, and the
' Dock, Float, Auto Hide and Close items act on it, so the menu must be shown before any of them
' runs. On closing, open serial ports are shut and every document window is closed after its Tag
' is collected. The Tags are then joined into the single state-settings row before settings are
' saved.
Imports TD.SandDock

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cuts the selection when the active document's focused control is a RichTextBox, TextBox or
    ''' MaskedTextBox; any other control type is left untouched.
    ''' </summary>
    Friend Sub CutActiveTextControl()
        If TypeOf SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim rtb As New RichTextBox
            rtb = CType(SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            rtb.Cut()
        End If
        If TypeOf SandDockManager1.ActiveTabbedDocument.ActiveControl Is RichTextBox Then
            Dim rtb As New RichTextBox
            rtb = CType(SandDockManager1.ActiveTabbedDocument.ActiveControl, RichTextBox)
            rtb.Cut()
        End If
        If TypeOf SandDockManager1.ActiveTabbedDocument.ActiveControl Is TextBox Then
            Dim tb As New TextBox
            tb = CType(SandDockManager1.ActiveTabbedDocument.ActiveControl, TextBox)
            tb.Cut()
        End If
        If TypeOf SandDockManager1.ActiveTabbedDocument.ActiveControl Is MaskedTextBox Then
            Dim mtb As New MaskedTextBox
            mtb = CType(SandDockManager1.ActiveTabbedDocument.ActiveControl, MaskedTextBox)
            mtb.Cut()
        End If
    End Sub


    ''' <summary>
    ''' The active document's active text control, which the Edit commands act on.
    ''' </summary>
    Private ReadOnly Property ActiveTextBox() As TextBoxBase
        Get
            ' CType throws InvalidCastException when the focused control is not a TextBoxBase,
            ' such as a button, so each Edit handler below fails the same way.
            Return CType(SandDockManager1.ActiveTabbedDocument.ActiveControl, TextBoxBase)
        End Get
    End Property

    Private Sub ActiveTextCut_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Clipboard.Clear()
        ActiveTextBox.Cut()
    End Sub

    Private Sub ActiveTextCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Clipboard.Clear()
        ActiveTextBox.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click, PasteToolStripButton.Click
        ActiveTextBox.Paste()
    End Sub

    Private Sub ActiveTextUndo_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ActiveTextBox.Undo()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        ActiveTextBox.SelectAll()
    End Sub

    Private Sub SandDockManager1_ShowControlContextMenu(ByVal sender As Object, ByVal e As TD.SandDock.ShowControlContextMenuEventArgs) Handles SandDockManager1.ShowControlContextMenu
        ' Each cmnu handler below acts on this field, so they always target the window the menu
        ' was last shown for.
        _activeDockControl = e.DockControl
        cmnuWindow.Show(e.DockControl, e.Position)
    End Sub

    Private Sub cmnuDock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuDock.Click
        Me._activeDockControl.Focus()
    End Sub

    Private Sub cmnuFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuFloat.Click
        Try
            ' Float reactivates a document window on screen; other windows take Open's default
            ' method, and any exception is ignored.
            If TypeOf _activeDockControl Is UserTabbedDocument Then
                _activeDockControl.Open(WindowOpenMethod.OnScreenActivate)
                Exit Sub
            End If
            _activeDockControl.Open()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub cmnuAutoHide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuAutoHide.Click
        Try

            If TypeOf _activeDockControl Is UserTabbedDocument Then
                _activeDockControl.Open(WindowOpenMethod.OnScreenActivate)
                Exit Sub
            End If
            ' For non-document windows, Auto Hide flips IsActive rather than calling Open.
            _activeDockControl.IsActive = Not (_activeDockControl.IsActive)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmnuClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuClose.Click
        _activeDockControl.Close()
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim fnamesSC() As String
        Dim fnamesWork As String
        Dim tmpSB As System.Text.StringBuilder

        Dim setx As dsSettings.dtStateSettingsRow

        Dim tabbedDoc As TabbedDocument
        Dim ddcAry() As DockControl
        Dim strCount As Integer                 'start the counter for strings/filenames
        Dim scCount As Integer

        ' The flag is set before DoEvents, so queued messages are handled with it already set.
        IsClosing = True
        Application.DoEvents()

        Try
            For Each comPort As System.IO.Ports.SerialPort In PortList
                If comPort.IsOpen Then
                    ' RTS and DTR are dropped and both buffers are discarded before the port
                    ' closes. Because the loop sits inside one Try, an exception on one port skips
                    ' the ports after it.
                    comPort.RtsEnable = 0
                    comPort.DtrEnable = 0
                    comPort.DiscardInBuffer()
                    comPort.DiscardOutBuffer()
                    comPort.Close()
                End If
            Next
            Exit Try
        Catch ex As System.Exception
        End Try

        ' Only the first 100 Tags, at indices 0 to 99, are recorded, but every document is still
        ' closed. For example, 120 documents leave strCount at 119, the clamp lowers it to 99, and
        ' 100 names are saved.
        ReDim fnamesSC(100)
        strCount = -1

        ddcAry = SandDockManager1.GetDockControls(DockSituation.Document)
        For Each tabbedDoc In ddcAry
            strCount = strCount + 1
            If strCount < 100 Then
                fnamesSC(strCount) = CStr(tabbedDoc.Tag)              'fill the array with the names
            End If
            tabbedDoc.Close()
        Next
        If strCount > 99 Then strCount = 99

        Application.DoEvents()
        WriteInstrumentsFile()

        tmpSB = New System.Text.StringBuilder
        ' The separator goes only between names, so "A", "B" and "C" join as "A;B;C". With no
        ' documents, strCount stays at -1, the loop never runs and an empty string is stored.
        For scCount = 0 To strCount
            tmpSB.Append(fnamesSC(scCount))
            If scCount < strCount Then
                tmpSB.Append(";")
            End If
        Next

        fnamesWork = tmpSB.ToString
        ' The state table is cleared first, so it holds just this one row with the joined
        ' document IDs.
        SettingsData.dtStateSettings.Clear()
        setx = SettingsData.dtStateSettings.NewdtStateSettingsRow()
        setx.strAppsToRestore = fnamesWork
        SettingsData.dtStateSettings.AdddtStateSettingsRow(setx)
        SaveSettings()
    End Sub

End Class
