Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtTargetRow(ByVal ID As String, ByVal Type As String, ByVal tbMMSI As String, ByVal tbName As String, ByVal tbCallSign As String, ByVal tbIMO_No As String, ByVal cmbTypeOfShip As Integer, ByVal cmbTypeOfCargo As Integer, ByVal cmbPositionDevice As Integer, ByVal cmbPositionAccuracy As Integer, ByVal chkRAIM As Boolean, ByVal tbDim_A As String, ByVal tbDim_B As String, ByVal tbDim_C As String, ByVal tbDim_D As String, ByVal tbDestination As String, ByVal dtpETA As String, ByVal tbDraught As String, ByVal chkClassB_Unit As Boolean, ByVal chkClassB_Display As Boolean, ByVal chkClassB_DSC As Boolean, ByVal chkClassB_Band As Boolean, ByVal chkClassB_Msg22 As Boolean, ByVal chkAssignedMode As Boolean, ByVal chkDTE As Boolean, ByVal CommStateSelFlag As Boolean, ByVal CommState As String, ByVal AIS_VersionIndicator As String, ByVal Altitude_Sensor As String, ByVal SAR_Flags As String, ByVal Out_of_Position As String, ByVal Virtual_Transmission As String, ByVal Latitude As String, ByVal Longitude As String, ByVal tbSOG As String, ByVal tbCOG As String, ByVal tbHDG As String, ByVal tbROT As String, ByVal tbAltitude As String, ByVal cmbNavStatus As String, ByVal chkSpecManInd As String, ByVal chkOwnShip As String, ByVal cmbSelectedPort As String, ByVal tbInterval1 As String, ByVal tbInterval2 As String, ByVal tbIntervalMessage18 As String, ByVal tbIntervalMessage19 As String, ByVal tbIntervalMessage24 As String, ByVal tbIntervalMessage14 As String, ByVal tbMsg14SafetyMessage As String, ByVal tbVendorId As String, ByVal chkMsg1Xmit As Boolean, ByVal chkMsg2Xmit As Boolean, ByVal chkMsg3Xmit As Boolean, ByVal chkMsg4Xmit As Boolean, ByVal chkMsg5Xmit As Boolean, ByVal chkMsg6Xmit As Boolean, ByVal chkMsg7Xmit As Boolean, ByVal chkMsg8Xmit As Boolean, ByVal chkMsg9Xmit As Boolean, ByVal chkMsg10Xmit As Boolean, ByVal chkMsg11Xmit As Boolean, ByVal chkMsg12Xmit As Boolean, ByVal chkMsg13Xmit As Boolean, ByVal chkMsg14Xmit As Boolean, ByVal chkMsg15Xmit As Boolean, ByVal chkMsg16Xmit As Boolean, ByVal chkMsg17Xmit As Boolean, ByVal chkMsg18Xmit As Boolean, ByVal chkMsg19Xmit As Boolean, ByVal chkMsg20Xmit As Boolean, ByVal chkMsg21Xmit As Boolean, ByVal chkMsg22Xmit As Boolean, ByVal chkMsg23Xmit As Boolean, ByVal chkMsg24Xmit As Boolean, ByVal chkMsg25Xmit As Boolean, ByVal chkMsg26Xmit As Boolean, ByVal chkOffPositionInd As Boolean, ByVal AtoNStatus As Byte, ByVal chkVirtualAtonFlag As Boolean, ByVal chkLinkGPS As String, ByVal cmbGPS As String) As dtTargetRow
            Dim rowdtTargetRow As dtTargetRow = CType(Me.NewRow,dtTargetRow)
            Dim columnValuesArray() As Object = New Object() {ID, Type, tbMMSI, tbName, tbCallSign, tbIMO_No, cmbTypeOfShip, cmbTypeOfCargo, cmbPositionDevice, cmbPositionAccuracy, chkRAIM, tbDim_A, tbDim_B, tbDim_C, tbDim_D, tbDestination, dtpETA, tbDraught, chkClassB_Unit, chkClassB_Display, chkClassB_DSC, chkClassB_Band, chkClassB_Msg22, chkAssignedMode, chkDTE, CommStateSelFlag, CommState, AIS_VersionIndicator, Altitude_Sensor, SAR_Flags, Out_of_Position, Virtual_Transmission, Latitude, Longitude, tbSOG, tbCOG, tbHDG, tbROT, tbAltitude, cmbNavStatus, chkSpecManInd, chkOwnShip, cmbSelectedPort, tbInterval1, tbInterval2, tbIntervalMessage18, tbIntervalMessage19, tbIntervalMessage24, tbIntervalMessage14, tbMsg14SafetyMessage, tbVendorId, chkMsg1Xmit, chkMsg2Xmit, chkMsg3Xmit, chkMsg4Xmit, chkMsg5Xmit, chkMsg6Xmit, chkMsg7Xmit, chkMsg8Xmit, chkMsg9Xmit, chkMsg10Xmit, chkMsg11Xmit, chkMsg12Xmit, chkMsg13Xmit, chkMsg14Xmit, chkMsg15Xmit, chkMsg16Xmit, chkMsg17Xmit, chkMsg18Xmit, chkMsg19Xmit, chkMsg20Xmit, chkMsg21Xmit, chkMsg22Xmit, chkMsg23Xmit, chkMsg24Xmit, chkMsg25Xmit, chkMsg26Xmit, chkOffPositionInd, AtoNStatus, chkVirtualAtonFlag, chkLinkGPS, cmbGPS}
            rowdtTargetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtTargetRow)
            Return rowdtTargetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtTargetDataTable = CType(MyBase.Clone,dtTargetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtTargetDataTable
        End Function
        
    End Class
    
End Class
