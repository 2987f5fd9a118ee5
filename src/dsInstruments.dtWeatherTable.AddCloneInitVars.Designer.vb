Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtWeatherDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtWeatherRow(ByVal ID As String, ByVal tbTag As String, ByVal udWindSpeed As String, ByVal optKnots As Boolean, ByVal optMeters As Boolean, ByVal optKM As Boolean, ByVal udRandomVar As String, ByVal udWindAngle As String, ByVal optWindAngleTrue As Boolean, ByVal optWindAngleRelative As Boolean, ByVal udRandomWindShift As String, ByVal udWaterTemperature As String, ByVal optWI As Boolean, ByVal optII As Boolean, ByVal optP As Boolean, ByVal strP As String, ByVal chkMWD As Boolean, ByVal chkMWV As Boolean, ByVal chkVWR As Boolean, ByVal chkVWT As Boolean, ByVal chkMTW As Boolean, ByVal tbInterval As String, ByVal cmbSelectedPort As Integer, ByVal chkCheckSum As Boolean) As dtWeatherRow
            Dim rowdtWeatherRow As dtWeatherRow = CType(Me.NewRow,dtWeatherRow)
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, udWindSpeed, optKnots, optMeters, optKM, udRandomVar, udWindAngle, optWindAngleTrue, optWindAngleRelative, udRandomWindShift, udWaterTemperature, optWI, optII, optP, strP, chkMWD, chkMWV, chkVWR, chkVWT, chkMTW, tbInterval, cmbSelectedPort, chkCheckSum}
            rowdtWeatherRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtWeatherRow)
            Return rowdtWeatherRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtWeatherDataTable = CType(MyBase.Clone,dtWeatherDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtWeatherDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._IDColumn = Me.Columns("ID")
            Me._tbTagColumn = Me.Columns("tbTag")
            Me._udWindSpeedColumn = Me.Columns("udWindSpeed")
            Me._optKnotsColumn = Me.Columns("optKnots")
            Me._optMetersColumn = Me.Columns("optMeters")
            Me._optKMColumn = Me.Columns("optKM")
            Me._udRandomVarColumn = Me.Columns("udRandomVar")
            Me._udWindAngleColumn = Me.Columns("udWindAngle")
            Me._optWindAngleTrueColumn = Me.Columns("optWindAngleTrue")
            Me._optWindAngleRelativeColumn = Me.Columns("optWindAngleRelative")
            Me._udRandomWindShiftColumn = Me.Columns("udRandomWindShift")
            Me._udWaterTemperatureColumn = Me.Columns("udWaterTemperature")
            Me._optWIColumn = Me.Columns("optWI")
            Me._optIIColumn = Me.Columns("optII")
            Me._optPColumn = Me.Columns("optP")
            Me._strPColumn = Me.Columns("strP")
            Me._chkMWDColumn = Me.Columns("chkMWD")
            Me._chkMWVColumn = Me.Columns("chkMWV")
            Me._chkVWRColumn = Me.Columns("chkVWR")
            Me._chkVWTColumn = Me.Columns("chkVWT")
            Me._chkMTWColumn = Me.Columns("chkMTW")
            Me._tbIntervalColumn = Me.Columns("tbInterval")
            Me._cmbSelectedPortColumn = Me.Columns("cmbSelectedPort")
            Me._chkCheckSumColumn = Me.Columns("chkCheckSum")
        End Sub
        
    End Class
    
End Class
