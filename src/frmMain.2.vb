Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    Private Sub mnuInterfaceGPS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Name As String = BaseGPS.DOCK_TITLE

        Dim document As TD.SandDock.TabbedDocument
        ' Open documents are matched by Text alone, so there is at most one tab per DOCK_TITLE;
        ' changing a tab's Text later would let a second copy open.
        For Each DocCont As TD.SandDock.DockControl In eDockSite.GetDockControls(TD.SandDock.DockSituation.Document)
            ' DirectCast throws InvalidCastException if any document in eDockSite is not a
            ' TabbedDocument, so only tabbed documents may be docked there.
            document = DirectCast(DocCont, TD.SandDock.TabbedDocument)
            If document.Text = Name Then
                document.Activate()
                Return
            End If
        Next

        Dim gps_doc As New BaseGPS
        gps_doc.Show(eDockSite)
        ' The lookup above compares this Text, so it must stay equal to DOCK_TITLE; TabText copies
        ' it so the tab shows the same title.
        gps_doc.Text = Name
        gps_doc.TabText = gps_doc.Text
        gps_doc.Activate()

    End Sub

    Private Sub mnuInterfaceWeather_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Name As String = BaseWeather.DOCK_TITLE

        Dim document As TD.SandDock.TabbedDocument
        ' The weather tab is reused when its Text matches DOCK_TITLE.
        For Each DocCont As TD.SandDock.DockControl In eDockSite.GetDockControls(TD.SandDock.DockSituation.Document)
            document = DirectCast(DocCont, TD.SandDock.TabbedDocument)
            If document.Text = Name Then
                document.Activate()
                Return
            End If
        Next

        Dim it As New BaseWeather
        it.Show(eDockSite)
        it.Text = Name
        it.TabText = it.Text
        it.Activate()

    End Sub

    Private Sub mnuInterfaceHeading_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Name As String = BaseHeading.DOCK_TITLE

        Dim document As TD.SandDock.TabbedDocument
        ' The heading tab is reused when its Text matches DOCK_TITLE.
        For Each DocCont As TD.SandDock.DockControl In eDockSite.GetDockControls(TD.SandDock.DockSituation.Document)
            document = DirectCast(DocCont, TD.SandDock.TabbedDocument)
            If document.Text = Name Then
                document.Activate()
                Return
            End If
        Next

        Dim it As New BaseHeading
        it.Show(eDockSite)
        it.Text = Name
        it.TabText = it.Text
        it.Activate()

    End Sub

    Private Sub mnuInterfaceRadar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Name As String = BaseRadar.DOCK_TITLE

        Dim document As TD.SandDock.TabbedDocument
        ' The radar tab is reused when its Text matches DOCK_TITLE.
        For Each DocCont As TD.SandDock.DockControl In eDockSite.GetDockControls(TD.SandDock.DockSituation.Document)
            document = DirectCast(DocCont, TD.SandDock.TabbedDocument)
            If document.Text = Name Then
                document.Activate()
                Return
            End If
        Next

        Dim sonar As New BaseRadar
        sonar.Show(eDockSite)
        sonar.Text = Name
        sonar.TabText = sonar.Text
        sonar.Activate()

    End Sub

    Private Sub mnuInterfaceSounder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Name As String = BaseSounder.DOCK_TITLE

        Dim document As TD.SandDock.TabbedDocument
        ' The sounder tab is reused when its Text matches DOCK_TITLE.
        For Each DocCont As TD.SandDock.DockControl In eDockSite.GetDockControls(TD.SandDock.DockSituation.Document)
            document = DirectCast(DocCont, TD.SandDock.TabbedDocument)
            If document.Text = Name Then
                document.Activate()
                Return
            End If
        Next

        Dim sonar As New BaseSounder
        sonar.Show(eDockSite)
        sonar.Text = Name
        sonar.TabText = sonar.Text
        sonar.Activate()

    End Sub


End Class
