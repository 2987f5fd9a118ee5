Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' The document's row in the instruments store: the dtRadar row whose ID is the document's Tag.
    ''' </summary>
    Private Function RadarRow() As dsInstruments.dtRadarRow
        For Each row As dsInstruments.dtRadarRow In modGlobals.InstrumentsData.dtRadar.Rows
            If row.ID = CStr(Me.Tag) Then Return row
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The float/dock/close menu of the document.
    ''' </summary>
    Private Sub AddCloseButton()
        Me.ContextMenuStrip = Me.ContextMenuStrip1
    End Sub

    ''' <summary>
    ''' Lists the ports (PortList order) and UDP, then loads the row into the controls named like
    ''' its columns; the port column holds the port index, 9999 (past the list) being UDP.
    ''' </summary>
    Private Sub BaseRadar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim row As dsInstruments.dtRadarRow = RadarRow()
        Dim target As Object

        For Each port As IO.Ports.SerialPort In modGlobals.PortList
            cmbSelectedPort.Items.Add(port.PortName)
        Next
        cmbSelectedPort.Items.Add(My.Resources.strUDP)
        If row Is Nothing Then Exit Sub

        For Each column As DataColumn In row.Table.Columns
            If Me.Controls.Find(column.ColumnName, True).Length = 0 OrElse row.IsNull(column) Then Continue For
            target = Me.Controls.Find(column.ColumnName, True)(0)
            If target Is cmbSelectedPort Then
                cmbSelectedPort.SelectedIndex = Math.Min(row.cmbSelectedPort, cmbSelectedPort.Items.Count - 1)
            ElseIf TypeOf target Is CheckBox OrElse TypeOf target Is RadioButton Then
                target.Checked = CBool(row(column))
            ElseIf TypeOf target Is NumericUpDown Then
                target.Value = CDec(row(column))
            ElseIf TypeOf target Is ComboBox Then
                target.SelectedIndex = CInt(row(column))
            ElseIf TypeOf target Is DateTimePicker Then
                target.Value = CDate(row(column))
            Else
                target.Text = CStr(row(column))
            End If
        Next
        If Not row.IsNull("optRA") Then optNative.Checked = row.optRA
    End Sub

    ''' <summary>
    ''' Saves the controls into the row (as loaded above) and writes the instruments file.
    ''' </summary>
    Private Sub SaveRadar()
        Dim row As dsInstruments.dtRadarRow = RadarRow()
        Dim target As Object

        If row Is Nothing Then Exit Sub
        For Each column As DataColumn In row.Table.Columns
            If Me.Controls.Find(column.ColumnName, True).Length = 0 Then Continue For
            target = Me.Controls.Find(column.ColumnName, True)(0)
            If target Is cmbSelectedPort Then
                row(column) = IIf(cmbSelectedPort.Text = My.Resources.strUDP, 9999, cmbSelectedPort.SelectedIndex)
            ElseIf TypeOf target Is CheckBox OrElse TypeOf target Is RadioButton Then
                row(column) = target.Checked
            ElseIf TypeOf target Is NumericUpDown OrElse TypeOf target Is DateTimePicker Then
                row(column) = CStr(target.Value)
            ElseIf TypeOf target Is ComboBox Then
                row(column) = target.SelectedIndex
            Else
                row(column) = target.Text
            End If
        Next
        row.optRA = optNative.Checked
        CommDrivers.WriteInstrumentsFile()
    End Sub

End Class
