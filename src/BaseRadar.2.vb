Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    Private VIP_Picturehisitory As Int32
    Private VIP_AlarmGoing As Boolean

    ''' <summary>
    ''' Runs before the dock window closes. The two settings are checked independently, so with both
    ''' on, the first block's steps run and the question is still asked afterwards.
    ''' </summary>
    Private Sub BaseRadar_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        If My.Settings.OvAl_RadarClosing = True Then
            VIP_AlarmGoing = True
            Me.timerRadar.Stop()
            Save_PictureHistory(VIP_Picturehisitory, Me.Text)
            FloatWindow(Me)
        End If

        If My.Settings.RadarClosing_manuell = True Then
            Dim ergebnis As DialogResult

            ' The window title sits between two translated fragments, so those fragments must
            ' carry their own spacing.
            ergebnis = MessageBox.Show(Translate(SC.Miscel("CloseQ")) & Me.Text & Translate(SC.Miscel("CloseQ2")), Translate(SC.Miscel("CloseQTitle")), MessageBoxButtons.YesNoCancel)
            Select Case ergebnis
                Case DialogResult.Cancel
                    ' Keeps the window open. If the first setting is also on, its timer stop, save
                    ' and float have already happened by now.
                    e.Cancel = True
                    Exit Sub
                Case DialogResult.Yes
                    VIP_AlarmGoing = True
                    Me.timerRadar.Stop()
                    Save_PictureHistory(VIP_Picturehisitory, Me.Text)
                    FloatWindow(Me)
                ' Same as Yes, except the window is not floated.
                Case DialogResult.No
                    VIP_AlarmGoing = True
                    Me.timerRadar.Stop()
                    Save_PictureHistory(VIP_Picturehisitory, Me.Text)
            End Select
        End If

    End Sub

End Class
