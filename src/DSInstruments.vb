Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Private tabledt_GPS As dtGPSDataTable
    
    Private tabledt_Target As dtTargetDataTable
    
    Private tabledt_Weather As dtWeatherDataTable
    
    Private tabledt_Sounder As dtSounderDataTable
    
    Private tabledt_Heading As dtHeadingDataTable
    
    Private tabledt_Velocity As dtVelocityDataTable
    
    Private tabledt_Radar As dtRadarDataTable
    
    Private tabledt_Custom As dtCustomDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The stream can carry its own schema, so that path rebuilds every table from what was
        ' read instead of trusting the tables made by InitClass.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the existing tables first, so each name below is added only once and
            ' Tables.Add does not fail on a duplicate.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            ' A table missing from the stream is skipped, so its field stays Nothing after
            ' InitVars and callers must allow for that.
            If (Not (ds.Tables("dt_GPS")) Is Nothing) Then
                MyBase.Tables.Add(New dtGPSDataTable(ds.Tables("dt_GPS")))
            End If
            If (Not (ds.Tables("dt_Target")) Is Nothing) Then
                MyBase.Tables.Add(New dtTargetDataTable(ds.Tables("dt_Target")))
            End If
            If (Not (ds.Tables("dt_Weather")) Is Nothing) Then
                MyBase.Tables.Add(New dtWeatherDataTable(ds.Tables("dt_Weather")))
            End If
            If (Not (ds.Tables("dt_Sounder")) Is Nothing) Then
                MyBase.Tables.Add(New dtSounderDataTable(ds.Tables("dt_Sounder")))
            End If
            If (Not (ds.Tables("dt_Heading")) Is Nothing) Then
                MyBase.Tables.Add(New dtHeadingDataTable(ds.Tables("dt_Heading")))
            End If
            If (Not (ds.Tables("dt_Velocity")) Is Nothing) Then
                MyBase.Tables.Add(New dtVelocityDataTable(ds.Tables("dt_Velocity")))
            End If
            If (Not (ds.Tables("dt_Radar")) Is Nothing) Then
                MyBase.Tables.Add(New dtRadarDataTable(ds.Tables("dt_Radar")))
            End If
            If (Not (ds.Tables("dt_Custom")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomDataTable(ds.Tables("dt_Custom")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' These are copied before Merge so the merge runs under the incoming constraint
            ' setting and names.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed tables above start with no rows; Merge fills them, and
            ' MissingSchemaAction.Add keeps any extra tables or columns from the stream.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' The fields still point at the tables removed by Reset until this rebinds them.
            Me.InitVars()
        Else
            ' Without a schema, rows load into the typed tables that already exist.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing leaves the position at the end; without rewinding, XmlSchema.Read would find
        ' nothing to read.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initAll As Boolean)
        ' CType throws if a table of this name exists but is not the typed class, and yields
        ' Nothing if the table is absent.
        Me.tabledt_GPS = CType(MyBase.Tables("dt_GPS"),dtGPSDataTable)
        ' With initAll False only the fields are rebound and each table's own column fields are
        ' left as they were.
        If (initAll = true) Then
            If (Not (Me.tabledt_GPS) Is Nothing) Then
                Me.tabledt_GPS.InitVars()
            End If
        End If
        Me.tabledt_Target = CType(MyBase.Tables("dt_Target"),dtTargetDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledt_Target) Is Nothing) Then
                Me.tabledt_Target.InitVars()
            End If
        End If
        Me.tabledt_Weather = CType(MyBase.Tables("dt_Weather"),dtWeatherDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledt_Weather) Is Nothing) Then
                Me.tabledt_Weather.InitVars()
            End If
        End If
        Me.tabledt_Sounder = CType(MyBase.Tables("dt_Sounder"),dtSounderDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledt_Sounder) Is Nothing) Then
                Me.tabledt_Sounder.InitVars()
            End If
        End If
        Me.tabledt_Heading = CType(MyBase.Tables("dt_Heading"),dtHeadingDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledt_Heading) Is Nothing) Then
                Me.tabledt_Heading.InitVars()
            End If
        End If
        Me.tabledt_Velocity = CType(MyBase.Tables("dt_Velocity"),dtVelocityDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledt_Velocity) Is Nothing) Then
                Me.tabledt_Velocity.InitVars()
            End If
        End If
        Me.tabledt_Radar = CType(MyBase.Tables("dt_Radar"),dtRadarDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledt_Radar) Is Nothing) Then
                Me.tabledt_Radar.InitVars()
            End If
        End If
        Me.tabledt_Custom = CType(MyBase.Tables("dt_Custom"),dtCustomDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledt_Custom) Is Nothing) Then
                Me.tabledt_Custom.InitVars()
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsInstruments"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsInstruments.xsd"
        Me.EnforceConstraints = true
        ' This mode writes the schema with the data, which sends ReadXmlSerializable down its
        ' rebuilding branch on the way back in.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each field must be set before the table is added so the field and the Tables entry are
        ' the same instance.
        Me.tabledt_GPS = New dtGPSDataTable()
        MyBase.Tables.Add(Me.tabledt_GPS)
        Me.tabledt_Target = New dtTargetDataTable()
        MyBase.Tables.Add(Me.tabledt_Target)
        Me.tabledt_Weather = New dtWeatherDataTable()
        MyBase.Tables.Add(Me.tabledt_Weather)
        Me.tabledt_Sounder = New dtSounderDataTable()
        MyBase.Tables.Add(Me.tabledt_Sounder)
        Me.tabledt_Heading = New dtHeadingDataTable()
        MyBase.Tables.Add(Me.tabledt_Heading)
        Me.tabledt_Velocity = New dtVelocityDataTable()
        MyBase.Tables.Add(Me.tabledt_Velocity)
        Me.tabledt_Radar = New dtRadarDataTable()
        MyBase.Tables.Add(Me.tabledt_Radar)
        Me.tabledt_Custom = New dtCustomDataTable()
        MyBase.Tables.Add(Me.tabledt_Custom)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedt_GPS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedt_Target() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedt_Weather() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedt_Sounder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedt_Heading() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedt_Velocity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedt_Radar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedt_Custom() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only a removal rebinds the fields; a table added later is not picked up here.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
End Class
