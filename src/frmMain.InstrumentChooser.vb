' Toolbar buttons let the user pick or create an instrument record and then open a document window
' for it. Each handler passes an ID prefix, a data table, a document type and a default title to
' ChooseInstrument. ChooseInstrument collects the IDs of documents of that type that are already
' open and shows the chooser dialog. It then returns either the selected row or a newly added row.
' The handler opens the document using the row's ID and the caption from InstrumentCaption.
' ReopenInstrument follows the same open path for saved IDs by searching the typed tables in a
' fixed order.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    Private Sub mnuInterfaceGPS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGPS.Click
        ' The first argument is both the dialog's key and the prefix for generated IDs, so a new
        ' weather row gets an ID such as "MWV1" rather than "Weather1".
        Dim row As DataRow = ChooseInstrument("GPS", InstrumentsData.dtGPS, GetType(BaseGPS), BaseGPS.DOCK_TITLE)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseGPS)(CStr(row("ID")), InstrumentCaption(row))
    End Sub

    Private Sub mnuInterfaceWeather_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeather.Click
        Dim row As DataRow = ChooseInstrument("MWV", InstrumentsData.dtWeather, GetType(BaseWeather), BaseWeather.DOCK_TITLE)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseWeather)(CStr(row("ID")), InstrumentCaption(row))
    End Sub

    Private Sub mnuInterfaceHeading_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeading.Click
        Dim row As DataRow = ChooseInstrument("Heading", InstrumentsData.dtHeading, GetType(BaseHeading), BaseHeading.DOCK_TITLE)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseHeading)(CStr(row("ID")), InstrumentCaption(row))
    End Sub

    Private Sub mnuInterfaceRadar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRadar.Click
        Dim row As DataRow = ChooseInstrument("Radar", InstrumentsData.dtRadar, GetType(BaseRadar), BaseRadar.DOCK_TITLE)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseRadar)(CStr(row("ID")), InstrumentCaption(row))
    End Sub

    Private Sub mnuInterfaceSounder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSounder.Click
        Dim row As DataRow = ChooseInstrument("Sounder", InstrumentsData.dtSounder, GetType(BaseSounder), BaseSounder.DOCK_TITLE)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseSounder)(CStr(row("ID")), InstrumentCaption(row))
    End Sub


    ''' <summary>
    ''' Lets the user pick an instrument of a type that isn't open yet, or "(new)", which adds a row
    ''' with a new ID. Returns the row, or Nothing when the dialog is cancelled.
    ''' </summary>
    Private Function ChooseInstrument(ByVal instrumentType As String, ByVal table As DataTable, ByVal documentType As Type, ByVal newCaption As String) As DataRow
        Dim openIDs As New ArrayList
        ' Documents of this type are identified by the string in their Tag, and the collected IDs
        ' are passed to the dialog. IsInstanceOfType also matches subclasses of documentType.
        For Each DocCont As TD.SandDock.DockControl In SandDockManager1.GetDockControls(TD.SandDock.DockSituation.Document)
            If documentType.IsInstanceOfType(DocCont) Then openIDs.Add(CStr(DocCont.Tag))
        Next

        Using dlg As New frmOpenInstrument(instrumentType, openIDs)
            ' A cancelled dialog returns Nothing, and every caller then skips opening a document.
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Return Nothing
            ' The "(new)" entry's key is the type name itself.
            If CStr(dlg.SelectedInstrument) <> instrumentType Then Return FindInstrument(table, CStr(dlg.SelectedInstrument))
        End Using

        ' Probes for the lowest unused numeric suffix by exact ID match. If GPS1 and GPS3 exist,
        ' GPS2 is chosen; if GPS1 and GPS2 exist, GPS3 is chosen.
        Dim number As Integer = 1
        While FindInstrument(table, instrumentType & number) IsNot Nothing
            number += 1
        End While
        Dim row As DataRow = table.NewRow()
        row("ID") = instrumentType & number
        ' Tables without a Description column keep their caption in tbTag. A new caption looks
        ' like the dock title followed by " 2".
        row(If(table.Columns.Contains("Description"), "Description", "tbTag")) = newCaption & " " & number
        ' The row goes into the table before it is returned, so later lookups and the numbering
        ' loop see it.
        table.Rows.Add(row)
        Return row
    End Function

    Private Shared Function FindInstrument(ByVal table As DataTable, ByVal id As String) As DataRow
        For Each row As DataRow In table.Rows
            ' This is a linear scan, and the first row with a matching ID wins.
            If CStr(row("ID")) = id Then Return row
        Next
        Return Nothing
    End Function

    Private Shared Function InstrumentCaption(ByVal row As DataRow) As String
        Dim caption As Object = row(If(row.Table.Columns.Contains("Description"), "Description", "tbTag"))
        ' A null caption falls back to the ID, so the document title is never empty because of
        ' missing data.
        Return If(IsDBNull(caption), CStr(row("ID")), CStr(caption))
    End Function

    ''' <summary>
    ''' Opens again, at start, an instrument whose ID was saved at exit.
    ''' </summary>
    Private Sub ReopenInstrument(ByVal id As String)
        ' The cast reaches the typed tables, including velocity and custom, which have no chooser
        ' handler here.
        Dim store As dsInstruments = CType(InstrumentsData, dsInstruments)
        Dim row As DataRow
        ' The tables are checked in this order, and the first table holding the ID decides the
        ' document type. An ID found in no table opens nothing.
        row = FindInstrument(store.dtGPS, id)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseGPS)(id, InstrumentCaption(row)) : Return
        row = FindInstrument(store.dtWeather, id)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseWeather)(id, InstrumentCaption(row)) : Return
        row = FindInstrument(store.dtHeading, id)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseHeading)(id, InstrumentCaption(row)) : Return
        row = FindInstrument(store.dtRadar, id)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseRadar)(id, InstrumentCaption(row)) : Return
        row = FindInstrument(store.dtSounder, id)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseSounder)(id, InstrumentCaption(row)) : Return
        row = FindInstrument(store.dtVelocity, id)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseVelocity)(id, InstrumentCaption(row)) : Return
        row = FindInstrument(store.dtCustom, id)
        If row IsNot Nothing Then OpenInstrumentDocument(Of BaseCustom)(id, InstrumentCaption(row))
    End Sub

End Class
