Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtVelocityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtVelocityRow( _
                    ByVal ID As String,  _
                    ByVal tbTag As String,  _
                    ByVal udWaterSpeedLong As String,  _
                    ByVal udGroundSpeedLong As String,  _
                    ByVal udOffset As String,  _
                    ByVal udSternSpeedGround As String,  _
                    ByVal udWaterSpeedTrans As String,  _
                    ByVal udGroundSpeedTrans As String,  _
                    ByVal udSternSpeedWater As String,  _
                    ByVal udTrip As String,  _
                    ByVal udTotal As String,  _
                    ByVal optNative As Boolean,  _
                    ByVal optII As Boolean,  _
                    ByVal optP As Boolean,  _
                    ByVal strP As String,  _
                    ByVal chkVHW As Boolean,  _
                    ByVal chkVLW As Boolean,  _
                    ByVal chkVBW As Boolean,  _
                    ByVal tbInterval As String,  _
                    ByVal cmbSelectedPort As Integer,  _
                    ByVal chkCheckSum As Boolean,  _
                    ByVal cmbWaterspeedValid As String,  _
                    ByVal cmbGroundSpeedValid As String,  _
                    ByVal cmbSternSpeedGroundValid As String,  _
                    ByVal cmbSternSpeedWaterValid As String) As dtVelocityRow
            Dim dtVelocityRow1 As dtVelocityRow = CType(Me.NewRow,dtVelocityRow)
            Dim dtVelocityRowArray() As Object = New Object() {ID, tbTag, udWaterSpeedLong, udGroundSpeedLong, udOffset, udSternSpeedGround, udWaterSpeedTrans, udGroundSpeedTrans, udSternSpeedWater, udTrip, udTotal, optNative, optII, optP, strP, chkVHW, chkVLW, chkVBW, tbInterval, cmbSelectedPort, chkCheckSum, cmbWaterspeedValid, cmbGroundSpeedValid, cmbSternSpeedGroundValid, cmbSternSpeedWaterValid}
            dtVelocityRow1.ItemArray = dtVelocityRowArray
            Me.Rows.Add(dtVelocityRow1)
            Return dtVelocityRow1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtVelocityDataTable = CType(MyBase.Clone,dtVelocityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtVelocityDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columntbTag = MyBase.Columns("tbTag")
            Me.columnudWaterSpeedLong = MyBase.Columns("udWaterSpeedLong")
            Me.columnudGroundSpeedLong = MyBase.Columns("udGroundSpeedLong")
            Me.columnudOffset = MyBase.Columns("udOffset")
            Me.columnudSternSpeedGround = MyBase.Columns("udSternSpeedGround")
            Me.columnudWaterSpeedTrans = MyBase.Columns("udWaterSpeedTrans")
            Me.columnudGroundSpeedTrans = MyBase.Columns("udGroundSpeedTrans")
            Me.columnudSternSpeedWater = MyBase.Columns("udSternSpeedWater")
            Me.columnudTrip = MyBase.Columns("udTrip")
            Me.columnudTotal = MyBase.Columns("udTotal")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkVHW = MyBase.Columns("chkVHW")
            Me.columnchkVLW = MyBase.Columns("chkVLW")
            Me.columnchkVBW = MyBase.Columns("chkVBW")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columncmbWaterspeedValid = MyBase.Columns("cmbWaterspeedValid")
            Me.columncmbGroundSpeedValid = MyBase.Columns("cmbGroundSpeedValid")
            Me.columncmbSternSpeedGroundValid = MyBase.Columns("cmbSternSpeedGroundValid")
            Me.columncmbSternSpeedWaterValid = MyBase.Columns("cmbSternSpeedWaterValid")
        End Sub
    End Class
    
End Class
