Imports TD.SandDock

Partial Public Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    'Just to ensure, no unintended Document is closed at programm exit
    Private Sub BaseVelocity_DockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        ' With "save always" the document is saved without a prompt. m_Closed is set and the timer
        ' stopped before the save, so no further timer ticks run for this document.
        If CBool(modGlobals.SettingsData.dtGeneralSettings(0).rbSaveAlways) Then
            m_Closed = True
            timerVelocity.Stop()
            ' The entry is removed by Me.Text, so it must match the text the document was
            ' registered under.
            CommDrivers.UnregisterFromPort(m_intCurrentPort, Me.Text)
            OnSaveDoc(Me)
        End If
        If CBool(modGlobals.SettingsData.dtGeneralSettings(0).rbSaveAsk) Then
            ' The prompt text is the resource string followed directly by the tab title.
            Select Case MessageBox.Show(My.Resources.CloseDoc & Me.TabText, My.Resources.Question, MessageBoxButtons.YesNoCancel)
                Case DialogResult.Yes
                    'Save Your Data to a File or so
                    m_Closed = True
                    timerVelocity.Stop()
                    CommDrivers.UnregisterFromPort(m_intCurrentPort, Me.Text)
                    OnSaveDoc(Me)
                ' No unregisters the document and stops its updates, but OnSaveDoc is not called,
                ' so unsaved changes are lost.
                Case DialogResult.No
                    m_Closed = True
                    timerVelocity.Stop()
                    CommDrivers.UnregisterFromPort(m_intCurrentPort, Me.Text)
                ' Cancelling leaves the document open and registered, and the timer keeps running,
                ' because none of the cleanup steps run.
                Case DialogResult.Cancel
                    e.Cancel = True
                    Return
            End Select
        End If
    End Sub

End Class
