Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSounderDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
#If OTHER_VERSION Then
        Private columnInstrumentID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnComPort As Global.System.Data.DataColumn
        
        Private columnIsGPS As Global.System.Data.DataColumn
        
        Private columnIsRadar As Global.System.Data.DataColumn
        
        Private columnIsEchosounder As Global.System.Data.DataColumn
        
        Private columnIsINS As Global.System.Data.DataColumn
        
        Private columnRadarScale As Global.System.Data.DataColumn
        
        Private columnOwnShipSampleCount As Global.System.Data.DataColumn
        
        Private columnRadarSamples As Global.System.Data.DataColumn
        
        Private columnOwnShipProtection As Global.System.Data.DataColumn
        
        Private columnTargetSampleCount As Global.System.Data.DataColumn
        
        Private columnTargetSourceID As Global.System.Data.DataColumn
        
        Private columnIsConnected As Global.System.Data.DataColumn
        
        Private columnPulseLength As Global.System.Data.DataColumn
        
        Private columnTargetLostTime As Global.System.Data.DataColumn
        
        Private columnGateMinutes As Global.System.Data.DataColumn
        
        Private columnGateStart As Global.System.Data.DataColumn
        
        Private columnTrackOwnshipCourse As Global.System.Data.DataColumn
        
        Private columnIsAIS As Global.System.Data.DataColumn
        
        Private columnAisChannel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnInstrumentID = MyBase.Columns("InstrumentID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnType = MyBase.Columns("Type")
            Me.columnComPort = MyBase.Columns("ComPort")
            Me.columnIsGPS = MyBase.Columns("IsGPS")
            Me.columnIsRadar = MyBase.Columns("IsRadar")
            Me.columnIsEchosounder = MyBase.Columns("IsEchosounder")
            Me.columnIsINS = MyBase.Columns("IsINS")
            Me.columnRadarScale = MyBase.Columns("RadarScale")
            Me.columnOwnShipSampleCount = MyBase.Columns("OwnShipSampleCount")
            Me.columnRadarSamples = MyBase.Columns("RadarSamples")
            Me.columnOwnShipProtection = MyBase.Columns("OwnShipProtection")
            Me.columnTargetSampleCount = MyBase.Columns("TargetSampleCount")
            Me.columnTargetSourceID = MyBase.Columns("TargetSourceID")
            Me.columnIsConnected = MyBase.Columns("IsConnected")
            Me.columnPulseLength = MyBase.Columns("PulseLength")
            Me.columnTargetLostTime = MyBase.Columns("TargetLostTime")
            Me.columnGateMinutes = MyBase.Columns("GateMinutes")
            Me.columnGateStart = MyBase.Columns("GateStart")
            Me.columnTrackOwnshipCourse = MyBase.Columns("TrackOwnshipCourse")
            Me.columnIsAIS = MyBase.Columns("IsAIS")
            Me.columnAisChannel = MyBase.Columns("AisChannel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnInstrumentID = New Global.System.Data.DataColumn("InstrumentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstrumentID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnComPort = New Global.System.Data.DataColumn("ComPort", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComPort)
            Me.columnIsGPS = New Global.System.Data.DataColumn("IsGPS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsGPS)
            Me.columnIsRadar = New Global.System.Data.DataColumn("IsRadar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRadar)
            Me.columnIsEchosounder = New Global.System.Data.DataColumn("IsEchosounder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsEchosounder)
            Me.columnIsINS = New Global.System.Data.DataColumn("IsINS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsINS)
            Me.columnRadarScale = New Global.System.Data.DataColumn("RadarScale", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadarScale)
            Me.columnOwnShipSampleCount = New Global.System.Data.DataColumn("OwnShipSampleCount", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnShipSampleCount)
            Me.columnRadarSamples = New Global.System.Data.DataColumn("RadarSamples", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadarSamples)
            Me.columnOwnShipProtection = New Global.System.Data.DataColumn("OwnShipProtection", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnShipProtection)
            Me.columnTargetSampleCount = New Global.System.Data.DataColumn("TargetSampleCount", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetSampleCount)
            Me.columnTargetSourceID = New Global.System.Data.DataColumn("TargetSourceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetSourceID)
            Me.columnIsConnected = New Global.System.Data.DataColumn("IsConnected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsConnected)
            Me.columnPulseLength = New Global.System.Data.DataColumn("PulseLength", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPulseLength)
            Me.columnTargetLostTime = New Global.System.Data.DataColumn("TargetLostTime", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTargetLostTime)
            Me.columnGateMinutes = New Global.System.Data.DataColumn("GateMinutes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGateMinutes)
            Me.columnGateStart = New Global.System.Data.DataColumn("GateStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGateStart)
            Me.columnTrackOwnshipCourse = New Global.System.Data.DataColumn("TrackOwnshipCourse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrackOwnshipCourse)
            Me.columnIsAIS = New Global.System.Data.DataColumn("IsAIS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsAIS)
            Me.columnAisChannel = New Global.System.Data.DataColumn("AisChannel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAisChannel)
            Me.columnComPort.Caption = "ComPort"
            Me.columnIsRadar.Caption = "IsRadar"
            Me.columnIsINS.Caption = "IsINS"
            Me.columnRadarScale.Caption = "RadarScale"
            Me.columnOwnShipSampleCount.Caption = "OwnShipSampleCount"
            Me.columnTargetSampleCount.DefaultValue = false
            Me.columnTargetSourceID.DefaultValue = ""
            Me.columnAisChannel.DefaultValue = "0"
        End Sub
        
#End If
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtSounderRow() As dtSounderRow
            Return CType(Me.NewRow,dtSounderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtSounderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtSounderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtSounderRowChanged(Me, New dtSounderRowChangeEvent(CType(e.Row,dtSounderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtSounderRowChanging(Me, New dtSounderRowChangeEvent(CType(e.Row,dtSounderRow), e.Action))
        End Sub
        
    End Class
    
End Class
