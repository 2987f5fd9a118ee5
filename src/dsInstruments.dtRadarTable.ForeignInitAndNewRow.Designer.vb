Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRadarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
#If OTHER_VERSION Then
        Private columnbox_instrument_id As Global.System.Data.DataColumn
        
        Private columnbox_crs_heading As Global.System.Data.DataColumn
        
        Private columnbox_crs_trim As Global.System.Data.DataColumn
        
        Private columnbox_range As Global.System.Data.DataColumn
        
        Private columnbox_range_idx As Global.System.Data.DataColumn
        
        Private columnbearing As Global.System.Data.DataColumn
        
        Private columnspeed As Global.System.Data.DataColumn
        
        Private columnx As Global.System.Data.DataColumn
        
        Private columny As Global.System.Data.DataColumn
        
        Private columntime As Global.System.Data.DataColumn
        
        Private columncolor As Global.System.Data.DataColumn
        
        Private columnbox_type As Global.System.Data.DataColumn
        
        Private columnbox_last_offset As Global.System.Data.DataColumn
        
        Private columnbox_last_hdg As Global.System.Data.DataColumn
        
        Private columnbox_source_id As Global.System.Data.DataColumn
        
        Private columnbox_last_update As Global.System.Data.DataColumn
        
        Private columnbox_heading_time As Global.System.Data.DataColumn
        
        Private columnbox_bearing_time As Global.System.Data.DataColumn
        
        Private columnbox_range_time As Global.System.Data.DataColumn
        
        Private columnbox_count As Global.System.Data.DataColumn
        
        Private columnbox_tracking As Global.System.Data.DataColumn
        
        Private columnbox_obj_locked As Global.System.Data.DataColumn
        
        Private columnbox_destination As Global.System.Data.DataColumn
        
        Private columnsig_class As Global.System.Data.DataColumn
        
        Private columnsig_password As Global.System.Data.DataColumn
        
        Private columnsig_info As Global.System.Data.DataColumn
        
        Private columnsart_bits As Global.System.Data.DataColumn
        
        Private columnsource_flags As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnbox_instrument_id = New Global.System.Data.DataColumn("box_instrument_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_instrument_id)
            Me.columnbox_crs_heading = New Global.System.Data.DataColumn("box_crs_heading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_crs_heading)
            Me.columnbox_crs_trim = New Global.System.Data.DataColumn("box_crs_trim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_crs_trim)
            Me.columnbox_range = New Global.System.Data.DataColumn("box_range", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_range)
            Me.columnbox_range_idx = New Global.System.Data.DataColumn("box_range_idx", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_range_idx)
            Me.columnbearing = New Global.System.Data.DataColumn("bearing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbearing)
            Me.columnspeed = New Global.System.Data.DataColumn("speed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspeed)
            Me.columnx = New Global.System.Data.DataColumn("x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx)
            Me.columny = New Global.System.Data.DataColumn("y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny)
            Me.columntime = New Global.System.Data.DataColumn("time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntime)
            Me.columncolor = New Global.System.Data.DataColumn("color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolor)
            Me.columnbox_type = New Global.System.Data.DataColumn("box_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_type)
            Me.columnbox_last_offset = New Global.System.Data.DataColumn("box_last_offset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_last_offset)
            Me.columnbox_last_hdg = New Global.System.Data.DataColumn("box_last_hdg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_last_hdg)
            Me.columnbox_source_id = New Global.System.Data.DataColumn("box_source_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_source_id)
            Me.columnbox_last_update = New Global.System.Data.DataColumn("box_last_update", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_last_update)
            Me.columnbox_heading_time = New Global.System.Data.DataColumn("box_heading_time", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_heading_time)
            Me.columnbox_bearing_time = New Global.System.Data.DataColumn("box_bearing_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_bearing_time)
            Me.columnbox_range_time = New Global.System.Data.DataColumn("box_range_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_range_time)
            Me.columnbox_count = New Global.System.Data.DataColumn("box_count", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_count)
            Me.columnbox_tracking = New Global.System.Data.DataColumn("box_tracking", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_tracking)
            Me.columnbox_obj_locked = New Global.System.Data.DataColumn("box_obj_locked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_obj_locked)
            Me.columnbox_destination = New Global.System.Data.DataColumn("box_destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbox_destination)
            Me.columnsig_class = New Global.System.Data.DataColumn("sig_class", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsig_class)
            Me.columnsig_password = New Global.System.Data.DataColumn("sig_password", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsig_password)
            Me.columnsig_info = New Global.System.Data.DataColumn("sig_info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsig_info)
            Me.columnsart_bits = New Global.System.Data.DataColumn("sart_bits", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsart_bits)
            Me.columnsource_flags = New Global.System.Data.DataColumn("source_flags", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsource_flags)
            Me.columnbox_crs_trim.DefaultValue = CType("", String)
            Me.columnbearing.DefaultValue = CType("", String)
            Me.columnspeed.DefaultValue = CType("", String)
            Me.columntime.DefaultValue = CType("", String)
            Me.columncolor.DefaultValue = CType("", String)
            Me.columnbox_last_update.Caption = "box_last_hdg"
            Me.columnbox_heading_time.Caption = "box_source_id"
            Me.columnbox_bearing_time.Caption = "box_last_hdg"
            Me.columnbox_range_time.Caption = "box_last_hdg"
            Me.columnbox_count.Caption = ""
            Me.columnbox_obj_locked.DefaultValue = CType(False, Boolean)
            Me.columnbox_destination.DefaultValue = CType("", String)
        End Sub
        
#End If
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRadarRow() As dtRadarRow
            Return CType(Me.NewRow,dtRadarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRadarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRadarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtRadarRowChanged(Me, New dtRadarRowChangeEvent(CType(e.Row,dtRadarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtRadarRowChanging(Me, New dtRadarRowChangeEvent(CType(e.Row,dtRadarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtRadarRowDeleted(Me, New dtRadarRowChangeEvent(CType(e.Row,dtRadarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtRadarRowDeleting(Me, New dtRadarRowChangeEvent(CType(e.Row,dtRadarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRadarRow(ByVal row As dtRadarRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
