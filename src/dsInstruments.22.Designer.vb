Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRadarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
#If OTHER_VERSION Then
        Private nOxReJU9Y5 As Global.System.Data.DataColumn
        
        Private HGnRhFPBhy As Global.System.Data.DataColumn
        
        Private UhSR4GWHbR As Global.System.Data.DataColumn
        
        Private R4ERcx9THo As Global.System.Data.DataColumn
        
        Private uLyR3ABbhC As Global.System.Data.DataColumn
        
        Private r8cRdaum3h As Global.System.Data.DataColumn
        
        Private BGHR8cK2pQ As Global.System.Data.DataColumn
        
        Private USARJlssUd As Global.System.Data.DataColumn
        
        Private lTjRAjFomb As Global.System.Data.DataColumn
        
        Private z9TR0if5AM As Global.System.Data.DataColumn
        
        Private D90RfpkdHL As Global.System.Data.DataColumn
        
        Private ViORF5ABO1 As Global.System.Data.DataColumn
        
        Private tDqRSGqAf4 As Global.System.Data.DataColumn
        
        Private rvtRqt1SMV As Global.System.Data.DataColumn
        
        Private LJARTUAOgm As Global.System.Data.DataColumn
        
        Private aiIRrJZHis As Global.System.Data.DataColumn
        
        Private WWDRVnPhx8 As Global.System.Data.DataColumn
        
        Private e4XRwKhUa7 As Global.System.Data.DataColumn
        
        Private zmOR58PVHj As Global.System.Data.DataColumn
        
        Private wj3RuCsOk1 As Global.System.Data.DataColumn
        
        Private EtRRyVTHen As Global.System.Data.DataColumn
        
        Private B9hRzwygQ4 As Global.System.Data.DataColumn
        
        Private OYxYp4k0Sp As Global.System.Data.DataColumn
        
        Private DG1YlGqHJ2 As Global.System.Data.DataColumn
        
        Private El4Y9saevb As Global.System.Data.DataColumn
        
        Private BJSYEkLS53 As Global.System.Data.DataColumn
        
        Private VIBYx0M1gf As Global.System.Data.DataColumn
        
        Private oeAYZvhQXe As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.nOxReJU9Y5 = New Global.System.Data.DataColumn("box_instrument_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.nOxReJU9Y5)
            Me.HGnRhFPBhy = New Global.System.Data.DataColumn("box_crs_heading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.HGnRhFPBhy)
            Me.UhSR4GWHbR = New Global.System.Data.DataColumn("box_crs_trim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.UhSR4GWHbR)
            Me.R4ERcx9THo = New Global.System.Data.DataColumn("box_range", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.R4ERcx9THo)
            Me.uLyR3ABbhC = New Global.System.Data.DataColumn("box_range_idx", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.uLyR3ABbhC)
            Me.r8cRdaum3h = New Global.System.Data.DataColumn("bearing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.r8cRdaum3h)
            Me.BGHR8cK2pQ = New Global.System.Data.DataColumn("speed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.BGHR8cK2pQ)
            Me.USARJlssUd = New Global.System.Data.DataColumn("x", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.USARJlssUd)
            Me.lTjRAjFomb = New Global.System.Data.DataColumn("y", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.lTjRAjFomb)
            Me.z9TR0if5AM = New Global.System.Data.DataColumn("time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.z9TR0if5AM)
            Me.D90RfpkdHL = New Global.System.Data.DataColumn("color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.D90RfpkdHL)
            Me.ViORF5ABO1 = New Global.System.Data.DataColumn("box_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ViORF5ABO1)
            Me.tDqRSGqAf4 = New Global.System.Data.DataColumn("box_last_offset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.tDqRSGqAf4)
            Me.rvtRqt1SMV = New Global.System.Data.DataColumn("box_last_hdg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.rvtRqt1SMV)
            Me.LJARTUAOgm = New Global.System.Data.DataColumn("box_source_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.LJARTUAOgm)
            Me.aiIRrJZHis = New Global.System.Data.DataColumn("box_last_update", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.aiIRrJZHis)
            Me.WWDRVnPhx8 = New Global.System.Data.DataColumn("box_heading_time", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.WWDRVnPhx8)
            Me.e4XRwKhUa7 = New Global.System.Data.DataColumn("box_bearing_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.e4XRwKhUa7)
            Me.zmOR58PVHj = New Global.System.Data.DataColumn("box_range_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.zmOR58PVHj)
            Me.wj3RuCsOk1 = New Global.System.Data.DataColumn("box_count", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.wj3RuCsOk1)
            Me.EtRRyVTHen = New Global.System.Data.DataColumn("box_tracking", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.EtRRyVTHen)
            Me.B9hRzwygQ4 = New Global.System.Data.DataColumn("box_obj_locked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.B9hRzwygQ4)
            Me.OYxYp4k0Sp = New Global.System.Data.DataColumn("box_destination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.OYxYp4k0Sp)
            Me.DG1YlGqHJ2 = New Global.System.Data.DataColumn("sig_class", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.DG1YlGqHJ2)
            Me.El4Y9saevb = New Global.System.Data.DataColumn("sig_password", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.El4Y9saevb)
            Me.BJSYEkLS53 = New Global.System.Data.DataColumn("sig_info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.BJSYEkLS53)
            Me.VIBYx0M1gf = New Global.System.Data.DataColumn("sart_bits", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.VIBYx0M1gf)
            Me.oeAYZvhQXe = New Global.System.Data.DataColumn("source_flags", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.oeAYZvhQXe)
            Me.UhSR4GWHbR.DefaultValue = CType("", String)
            Me.r8cRdaum3h.DefaultValue = CType("", String)
            Me.BGHR8cK2pQ.DefaultValue = CType("", String)
            Me.z9TR0if5AM.DefaultValue = CType("", String)
            Me.D90RfpkdHL.DefaultValue = CType("", String)
            Me.aiIRrJZHis.Caption = "box_last_hdg"
            Me.WWDRVnPhx8.Caption = "box_source_id"
            Me.e4XRwKhUa7.Caption = "box_last_hdg"
            Me.zmOR58PVHj.Caption = "box_last_hdg"
            Me.wj3RuCsOk1.Caption = ""
            Me.B9hRzwygQ4.DefaultValue = CType(False, Boolean)
            Me.OYxYp4k0Sp.DefaultValue = CType("", String)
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
