Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    Private VIP_Picturehisitory As Int32
    Private closingNow As Boolean

    ''' <summary>
    ''' Runs before the dock window closes. The two settings are checked independently, so with both
    ''' on, the first block's steps run and the question is still asked afterwards.
    ''' </summary>
    Private Sub BaseRadar_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        If modGlobals.SettingsData.dtGeneralSettings(0).rbSaveAlways = True Then
            closingNow = True
            Me.timerRadar.Stop()
            CommDrivers.UnregisterFromPort(m_PortIndex, Me.Text)
            SaveRadar()
        End If

        If modGlobals.SettingsData.dtGeneralSettings(0).rbSaveAsk = True Then
            Dim ergebnis As DialogResult

            ' The window title sits between two resource fragments, so those fragments must
            ' carry their own spacing.
            ergebnis = MessageBox.Show(My.Resources.CloseQ & Me.Text & My.Resources.CloseQ2, My.Resources.CloseQTitle, MessageBoxButtons.YesNoCancel)
            Select Case ergebnis
                Case DialogResult.Cancel
                    ' Keeps the window open. If the first setting is also on, its timer stop,
                    ' unregister and save have already happened by now.
                    e.Cancel = True
                    Exit Sub
                Case DialogResult.Yes
                    closingNow = True
                    Me.timerRadar.Stop()
                    CommDrivers.UnregisterFromPort(m_PortIndex, Me.Text)
                    SaveRadar()
                ' Same as Yes, except the row is not saved.
                Case DialogResult.No
                    closingNow = True
                    Me.timerRadar.Stop()
                    CommDrivers.UnregisterFromPort(m_PortIndex, Me.Text)
            End Select
        End If

    End Sub

End Class
