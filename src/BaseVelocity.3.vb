Imports TD.SandDock

Partial Public Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    'Just to ensure, no unintended Document is closed at programm exit
    Private Sub BaseVelocity_DockControlClosing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs)
        ' On program exit the document is saved without a prompt. m_Closed is set and Timer1
        ' stopped before the save, so no further timer ticks run for this document.
        If m_MainForm.IsExiting Then
            m_Closed = True
            Timer1.Stop()
            ' The entry is removed by TabText, so it must match the text the document was
            ' registered under.
            m_DocList.Remove(Me.TabText)
            OnSaveDoc(Me)
        End If
        If m_MainForm.AskOnClose Then
            ' The prompt text is the resource string followed directly by the tab title.
            Select Case MessageBox.Show(My.Resources.CloseDoc & Me.TabText, My.Resources.Question, MessageBoxButtons.YesNoCancel)
                Case DialogResult.Yes
                    'Save Your Data to a File or so
                    m_Closed = True
                    Timer1.Stop()
                    m_DocList.Remove(Me.TabText)
                    OnSaveDoc(Me)
                ' No unregisters the document and stops its updates, but OnSaveDoc is not called,
                ' so unsaved changes are lost.
                Case DialogResult.No
                    m_Closed = True
                    Timer1.Stop()
                    m_DocList.Remove(Me.TabText)
                ' Cancelling leaves the document open and registered, and Timer1 keeps running,
                ' because none of the cleanup steps run.
                Case DialogResult.Cancel
                    e.Cancel = True
                    Return
            End Select
        End If
    End Sub

End Class
