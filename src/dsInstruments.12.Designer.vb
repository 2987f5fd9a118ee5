Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtWeatherDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private K6liJxFdsP As Global.System.Data.DataColumn
        
        Private xpQiA5EWpT As Global.System.Data.DataColumn
        
        Private JNsi00SSZW As Global.System.Data.DataColumn
        
        Private zLjifCOepp As Global.System.Data.DataColumn
        
        Private yMZiFAUtW4 As Global.System.Data.DataColumn
        
        Private FgFiS6SGhc As Global.System.Data.DataColumn
        
        Private auYiqZvPbP As Global.System.Data.DataColumn
        
        Private WZPiTS7hFa As Global.System.Data.DataColumn
        
        Private ASZirHgYbR As Global.System.Data.DataColumn
        
        Private ke7iV559gm As Global.System.Data.DataColumn
        
        Private BuhiwdJwUM As Global.System.Data.DataColumn
        
        Private tWii5ugkGw As Global.System.Data.DataColumn
        
        Private LxjiuYdFZb As Global.System.Data.DataColumn
        
        Private AvPiyokaCG As Global.System.Data.DataColumn
        
        Private YUUizf1icd As Global.System.Data.DataColumn
        
        Private FmXCpAoUXv As Global.System.Data.DataColumn
        
        Private uQ4Clc2Jcr As Global.System.Data.DataColumn
        
        Private LP2C9cqM8i As Global.System.Data.DataColumn
        
        Private DjgCErtcxO As Global.System.Data.DataColumn
        
        Private aNHCxOTExR As Global.System.Data.DataColumn
        
        Private OhdCZWuPRN As Global.System.Data.DataColumn
        
        Private dX9C1p2tTC As Global.System.Data.DataColumn
        
        Private LsnCnrfa63 As Global.System.Data.DataColumn
        
        Private AETCDrWEmb As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function AdddtWeatherRow(ByVal ID As String, ByVal tbTag As String, ByVal udWindSpeed As String, ByVal optKnots As Boolean, ByVal optMeters As Boolean, ByVal optKM As Boolean, ByVal udRandomVar As String, ByVal udWindAngle As String, ByVal optWindAngleTrue As Boolean, ByVal optWindAngleRelative As Boolean, ByVal udRandomWindShift As String, ByVal udWaterTemperature As String, ByVal optWI As Boolean, ByVal optII As Boolean, ByVal optP As Boolean, ByVal strP As String, ByVal chkMWD As Boolean, ByVal chkMWV As Boolean, ByVal chkVWR As Boolean, ByVal chkVWT As Boolean, ByVal chkMTW As Boolean, ByVal tbInterval As String, ByVal cmbSelectedPort As Integer, ByVal chkCheckSum As Boolean) As dtWeatherRow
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
            Me.K6liJxFdsP = Me.Columns("ID")
            Me.xpQiA5EWpT = Me.Columns("tbTag")
            Me.JNsi00SSZW = Me.Columns("udWindSpeed")
            Me.zLjifCOepp = Me.Columns("optKnots")
            Me.yMZiFAUtW4 = Me.Columns("optMeters")
            Me.FgFiS6SGhc = Me.Columns("optKM")
            Me.auYiqZvPbP = Me.Columns("udRandomVar")
            Me.WZPiTS7hFa = Me.Columns("udWindAngle")
            Me.ASZirHgYbR = Me.Columns("optWindAngleTrue")
            Me.ke7iV559gm = Me.Columns("optWindAngleRelative")
            Me.BuhiwdJwUM = Me.Columns("udRandomWindShift")
            Me.tWii5ugkGw = Me.Columns("udWaterTemperature")
            Me.LxjiuYdFZb = Me.Columns("optWI")
            Me.AvPiyokaCG = Me.Columns("optII")
            Me.YUUizf1icd = Me.Columns("optP")
            Me.FmXCpAoUXv = Me.Columns("strP")
            Me.uQ4Clc2Jcr = Me.Columns("chkMWD")
            Me.LP2C9cqM8i = Me.Columns("chkMWV")
            Me.DjgCErtcxO = Me.Columns("chkVWR")
            Me.aNHCxOTExR = Me.Columns("chkVWT")
            Me.OhdCZWuPRN = Me.Columns("chkMTW")
            Me.dX9C1p2tTC = Me.Columns("tbInterval")
            Me.LsnCnrfa63 = Me.Columns("cmbSelectedPort")
            Me.AETCDrWEmb = Me.Columns("chkCheckSum")
        End Sub
        
    End Class
    
End Class
