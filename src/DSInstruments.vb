' Holds eight typed tables, dtGPS through dtCustom, inside one DataSet and keeps a typed field
' pointing at each. InitClass builds empty tables and registers them in Tables.
' ReadXmlSerializable refills the set from an XML stream, and GetSchemaSerializable returns the
' matching schema. InitVars keeps the cached fields in step with whatever Tables holds, and
' SchemaChanged calls it again after a table is removed. Code that changes Tables directly must
' end with InitVars, or the typed fields keep pointing at tables that are gone.
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' When the incoming XML carries its own schema, the current tables are thrown away and
        ' rebuilt from a scratch DataSet, so the typed tables take their columns from the incoming
        ' schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset runs first so that adding tables with the same names below does not fail on a
            ' duplicate name.
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            ' A table missing from the XML is simply not added, so after InitVars its typed field
            ' is Nothing and callers must allow for that.
            If (Not (ds.Tables("dtGPS")) Is Nothing) Then
                MyBase.Tables.Add(New dtGPSDataTable(ds.Tables("dtGPS")))
            End If
            If (Not (ds.Tables("dtTarget")) Is Nothing) Then
                MyBase.Tables.Add(New dtTargetDataTable(ds.Tables("dtTarget")))
            End If
            If (Not (ds.Tables("dtWeather")) Is Nothing) Then
                MyBase.Tables.Add(New dtWeatherDataTable(ds.Tables("dtWeather")))
            End If
            If (Not (ds.Tables("dtSounder")) Is Nothing) Then
                MyBase.Tables.Add(New dtSounderDataTable(ds.Tables("dtSounder")))
            End If
            If (Not (ds.Tables("dtHeading")) Is Nothing) Then
                MyBase.Tables.Add(New dtHeadingDataTable(ds.Tables("dtHeading")))
            End If
            If (Not (ds.Tables("dtVelocity")) Is Nothing) Then
                MyBase.Tables.Add(New dtVelocityDataTable(ds.Tables("dtVelocity")))
            End If
            If (Not (ds.Tables("dtRadar")) Is Nothing) Then
                MyBase.Tables.Add(New dtRadarDataTable(ds.Tables("dtRadar")))
            End If
            If (Not (ds.Tables("dtCustom")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomDataTable(ds.Tables("dtCustom")))
            End If
            ' Set-level settings are copied before Merge so that the merge runs under the incoming
            ' case sensitivity and constraint settings.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, rows go into the typed tables added above, and any
            ' other tables or columns in the source are added as plain schema. Passing False for
            ' preserveChanges lets incoming values win.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' This must come last so the cached fields point at the newly added table instances
            ' and not the ones Reset removed.
            Me.InitVars()
        Else
            ' Without an embedded schema, rows are read into the tables InitClass already built.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and then parsed back. Position must return to 0, or the
        ' reader would start at the end of the stream and find nothing.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initAll As Boolean)
        ' A missing table gives Nothing here. A table with this name but of another type would
        ' throw an InvalidCastException.
        Me.tabledtGPS = CType(MyBase.Tables("dtGPS"),dtGPSDataTable)
        ' With initAll False, only the set-level fields are rebound, and each table's own InitVars
        ' is skipped.
        If (initAll = true) Then
            If (Not (Me.tabledtGPS) Is Nothing) Then
                Me.tabledtGPS.InitVars()
            End If
        End If
        Me.tabledtTarget = CType(MyBase.Tables("dtTarget"),dtTargetDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledtTarget) Is Nothing) Then
                Me.tabledtTarget.InitVars()
            End If
        End If
        Me.tabledtWeather = CType(MyBase.Tables("dtWeather"),dtWeatherDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledtWeather) Is Nothing) Then
                Me.tabledtWeather.InitVars()
            End If
        End If
        Me.tabledtSounder = CType(MyBase.Tables("dtSounder"),dtSounderDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledtSounder) Is Nothing) Then
                Me.tabledtSounder.InitVars()
            End If
        End If
        Me.tabledtHeading = CType(MyBase.Tables("dtHeading"),dtHeadingDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledtHeading) Is Nothing) Then
                Me.tabledtHeading.InitVars()
            End If
        End If
        Me.tabledtVelocity = CType(MyBase.Tables("dtVelocity"),dtVelocityDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledtVelocity) Is Nothing) Then
                Me.tabledtVelocity.InitVars()
            End If
        End If
        Me.tabledtRadar = CType(MyBase.Tables("dtRadar"),dtRadarDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledtRadar) Is Nothing) Then
                Me.tabledtRadar.InitVars()
            End If
        End If
        Me.tabledtCustom = CType(MyBase.Tables("dtCustom"),dtCustomDataTable)
        If (initAll = true) Then
            If (Not (Me.tabledtCustom) Is Nothing) Then
                Me.tabledtCustom.InitVars()
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' These identity values are what WriteXmlSchema, and so GetSchemaSerializable, emits for
        ' the set.
        Me.DataSetName = "dsInstruments"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsInstruments.xsd"
        Me.EnforceConstraints = true
        ' With IncludeSchema, XML written by this set embeds its schema, so reading it back takes
        ' the rebuild branch of ReadXmlSerializable.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables are added in this order, which sets their order in the Tables collection.
        Me.tabledtGPS = New dtGPSDataTable()
        MyBase.Tables.Add(Me.tabledtGPS)
        Me.tabledtTarget = New dtTargetDataTable()
        MyBase.Tables.Add(Me.tabledtTarget)
        Me.tabledtWeather = New dtWeatherDataTable()
        MyBase.Tables.Add(Me.tabledtWeather)
        Me.tabledtSounder = New dtSounderDataTable()
        MyBase.Tables.Add(Me.tabledtSounder)
        Me.tabledtHeading = New dtHeadingDataTable()
        MyBase.Tables.Add(Me.tabledtHeading)
        Me.tabledtVelocity = New dtVelocityDataTable()
        MyBase.Tables.Add(Me.tabledtVelocity)
        Me.tabledtRadar = New dtRadarDataTable()
        MyBase.Tables.Add(Me.tabledtRadar)
        Me.tabledtCustom = New dtCustomDataTable()
        MyBase.Tables.Add(Me.tabledtCustom)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtGPS() As Boolean
        ' Returning False tells designer serialization not to persist this table property, since
        ' InitClass always creates the table itself. The seven functions below follow the same
        ' pattern.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtTarget() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtWeather() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtSounder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtHeading() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtVelocity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtRadar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedtCustom() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind. Without it, the field for a removed table would keep
        ' referring to the detached table.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
End Class
