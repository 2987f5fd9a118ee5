' Keeps a settings table in step with the serial ports in PortList, tracks which messages are
' registered on each port, shuts the ports down once, and saves and loads the instruments data set
' as XML. RebuildCommSettings rewrites one settings row per port and keeps any alias saved in the
' old rows. RegisterWithPort opens a port by late-bound calls if needed and adds a message to that
' port's list in PortBuffers. UnregisterFromPort removes it again and acts on the port once the
' list is empty. ReadInstrumentsFile loads the data set and appends every instrument ID to
' ItemList.
Imports GalriRo
Imports EkhaPjxnrwHw1AiFpD

Namespace Global.eU3mJmDIOjkJ7KSDjm
Partial Module CommDrivers
Public WL1Is3ekLo As Object


    Friend jolIQxQGkQ As Object
    Friend GQMIBbRu6k As Object
    Friend NIIImen4G1 As Object
    Private djgIMBnvYj As Object
    Friend mX6IPfbmgJ As Object
    Friend EL7IvuYeYn As Object
    Friend Vf7IOgNrJl As Object
    Friend E9OIXJdNOy As Object
    Friend QoRIjE0nSA As Object
    Friend jvqIernpek As Object
    Friend lSVIhFNewW As Object
    Friend QkYI4o9amd As Object
    Friend FXfIcQBgpk As Object
    ''' <summary>
    ''' StopCommDrivers sets this before doing anything else, so a second call returns straight
    ''' away.
    ''' </summary>
    Private driversStopped As Boolean
    Friend A35IADOPuZ As Object
    Friend N5vI0vKDyB As Object

    Public Sub RebuildCommSettings()
        ' Aliases are copied out before the rows are cleared. Hashtable.Add throws on a duplicate
        ' key, so two old rows with the same key value stop the rebuild here.
        Dim portAliases As New Hashtable
        For Each portRow As DataRow In SettingsData.dtCommSettings.Rows
            If portRow(e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1554)) IsNot DBNull.Value Then
                portAliases.Add(portRow(e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1110)), portRow(e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1554)))
            End If
        Next
        SettingsData.dtCommSettings.Rows.Clear()

        Dim portAlias As String

        ' One row is added per port, in the order of PortList. This keeps row index equal to
        ' port index, which UnregisterFromPort relies on when it writes SettingsData.dtCommSettings.Rows(portIndex).
        For Each port As IO.Ports.SerialPort In PortList
            portAlias = String.Empty
            ' An alias carries over only when the saved key equals the port's PortName. Any other
            ' port gets an empty alias.
            If portAliases.Contains(port.PortName) Then portAlias = CStr(portAliases(port.PortName))
            ' Parity and StopBits are stored as their integer enum values. Every new row gets the
            ' same fixed value in its last column.
            SettingsData.dtCommSettings.Rows.Add(port.PortName, port.BaudRate, port.DataBits, CInt(port.Parity), CInt(port.StopBits), portAlias, e3aLCBooWkky1N2Qq5.hG7HNrQGqT(21358))
        Next
    End Sub

    Private Sub StopCommDrivers()
        ' Nothing in this module sets driversStopped back to False, so this body runs at most once.
        If driversStopped Then Exit Sub
        driversStopped = True
        ShowMessage(djgIMBnvYj)
        ' IsClosing is set before WakeSendWorker and ProcessPendingEvents, so both run with the
        ' flag already true.
        IsClosing = True
        WakeSendWorker()
        ProcessPendingEvents()
        Try
            For Each port As IO.Ports.SerialPort In PortList
                If port.IsOpen Then
                    ' Both timeouts are set to zero and both buffers are emptied before Close. An
                    ' exception from any port ends the loop and is swallowed, so any later ports
                    ' are left as they were.
                    SetReadTimeout(port, 0)
                    SetWriteTimeout(port, 0)
                    DiscardPortInBuffer(port)
                    DiscardPortOutBuffer(port)
                    ClosePort(port)
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Public Function RegisterWithPort(ByVal portIndex As Integer, ByVal message As Object) As Object
        Dim pending As ArrayList
        Dim queued As String

        ' If the late-bound property reads false, a property is set to 3000 and two methods are
        ' called. Any failure shows a message and returns False, which callers receive boxed as
        ' Object.
        If Not CallByName(PortList(portIndex), e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1788), CallType.Get) Then
            Try
                CallByName(PortList(portIndex), e3aLCBooWkky1N2Qq5.hG7HNrQGqT(21378), CallType.Let, 3000)
                CallByName(PortList(portIndex), e3aLCBooWkky1N2Qq5.hG7HNrQGqT(21404), CallType.Method)
                CallByName(PortList(portIndex), e3aLCBooWkky1N2Qq5.hG7HNrQGqT(21416), CallType.Method)
            Catch ex As Exception
                ShowMessage(e3aLCBooWkky1N2Qq5.hG7HNrQGqT(21452))
                Return False
            End Try
        End If

        pending = New ArrayList
        ' The list is looked up by a value read from the port, so PortBuffers must already hold a
        ' list for that key.
        pending = PortBuffers(CallByName(PortList(portIndex), e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1110), CallType.Get))
        For Each queued In pending
            ' A message that is already present returns True without being added. Registering "X"
            ' twice therefore leaves one "X", which keeps each message at most once per port.
            If queued = message Then
                Return True
            End If
        Next
        pending.Add(message)
        PortBuffers(CallByName(PortList(portIndex), e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1110), CallType.Get)) = pending

        Return True
    End Function
    Public Sub UnregisterFromPort(ByVal portIndex As Integer, ByVal message As Object)
        Dim pending As ArrayList
        ' A portIndex of 9999 makes the call do nothing.
        If portIndex <> 9999 Then
            If PortList.Count = 0 Then Exit Sub
            pending = New ArrayList
            pending = PortBuffers(CallByName(PortList(portIndex), e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1110), CallType.Get))
            ' ArrayList.Remove drops only the first match and does nothing if the message is
            ' absent. Because entries are unique, one call clears the message.
            pending.Remove(message)
            PortBuffers(CallByName(PortList(portIndex), e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1110), CallType.Get)) = pending
            Try
                ' Only the removal of the last message triggers this. The row's column is then set
                ' to the same value that RebuildCommSettings gives new rows.
                If pending.Count = 0 Then
                    If CallByName(PortList(portIndex), e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1788), CallType.Get) Then
                        CallByName(PortList(portIndex), e3aLCBooWkky1N2Qq5.hG7HNrQGqT(21580), CallType.Method)
                        SettingsData.dtCommSettings.Rows(portIndex)(e3aLCBooWkky1N2Qq5.hG7HNrQGqT(1672)) = e3aLCBooWkky1N2Qq5.hG7HNrQGqT(21358)
                    End If
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Public Sub WriteInstrumentsFile()
        ' The schema is written with the data so that ReadInstrumentsFile can read it back with
        ' ReadSchema.
        InstrumentsData.WriteXml(CStr(AppDataFolder.ToString + e3aLCBooWkky1N2Qq5.hG7HNrQGqT(21594)), XmlWriteMode.WriteSchema)
    End Sub
    Public Sub ReadInstrumentsFile()
        Try
            ' ItemList is not cleared here, so each call appends the IDs again. A failure, such as
            ' a missing file, is swallowed and keeps whatever IDs were added before it.
            InstrumentsData.ReadXml(CStr(AppDataFolder.ToString + e3aLCBooWkky1N2Qq5.hG7HNrQGqT(21594)), XmlReadMode.ReadSchema)
            'GPS
            For Each gpsRow As GalriRo.dsInstruments.dtGPSRow In InstrumentsData.dtGPS.Rows
                ' IDs are appended in a fixed order: GPS, heading, radar, sounder, velocity,
                ' weather, target and custom tables.
                ItemList.Add(StringToString(gpsRow.ID))
            Next

            'Heading
            For Each headingRow As GalriRo.dsInstruments.dtHeadingRow In InstrumentsData.dtHeading.Rows
                ItemList.Add(StringToString(headingRow.ID))
            Next
            'velocity&current&speed&Voltage
            For Each radarRow As GalriRo.dsInstruments.dtRadarRow In InstrumentsData.dtRadar.Rows
                ItemList.Add(StringToString(radarRow.ID))
            Next
            For Each sounderRow As GalriRo.dsInstruments.dtSounderRow In InstrumentsData.dtSounder.Rows
                ItemList.Add(StringToString(sounderRow.ID))
            Next

            For Each velocityRow As GalriRo.dsInstruments.dtVelocityRow In InstrumentsData.dtVelocity.Rows
                ItemList.Add(StringToString(velocityRow.ID))
            Next

            'Weather
            For Each weatherRow As GalriRo.dsInstruments.dtWeatherRow In InstrumentsData.dtWeather.Rows
                ItemList.Add(StringToString(weatherRow.ID))
            Next
            'Target
            For Each targetRow As GalriRo.dsInstruments.dtTargetRow In InstrumentsData.dtTarget.Rows
                ItemList.Add(StringToString(targetRow.ID))
            Next

            'Custom
            For Each customRow As GalriRo.dsInstruments.dtCustomRow In InstrumentsData.dtCustom.Rows
                ItemList.Add(StringToString(customRow.ID))
            Next
        Catch ex As Exception

        End Try
    End Sub

End Module
End Namespace
