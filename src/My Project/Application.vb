Namespace My

    ' With MyType WindowsForms the compiler supplies My.Application; this starts the program with
    ' the main window's default instance. frmMain's constructor shows the splash itself.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GalriRo.My.Forms.frmMain
        End Sub

    End Class

End Namespace
