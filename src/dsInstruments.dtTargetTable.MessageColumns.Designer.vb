Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntbCOG As Global.System.Data.DataColumn
        
        Private columntbHDG As Global.System.Data.DataColumn
        
        Private columntbROT As Global.System.Data.DataColumn
        
        Private columntbAltitude As Global.System.Data.DataColumn
        
        Private columncmbNavStatus As Global.System.Data.DataColumn
        
        Private columnchkSpecManInd As Global.System.Data.DataColumn
        
        Private columnchkOwnShip As Global.System.Data.DataColumn
        
        Private columncmbSelectedPort As Global.System.Data.DataColumn
        
        Private columntbInterval1 As Global.System.Data.DataColumn
        
        Private columntbInterval2 As Global.System.Data.DataColumn
        
        Private columntbIntervalMessage18 As Global.System.Data.DataColumn
        
        Private columntbIntervalMessage19 As Global.System.Data.DataColumn
        
        Private columntbIntervalMessage24 As Global.System.Data.DataColumn
        
        Private columntbIntervalMessage14 As Global.System.Data.DataColumn
        
        Private columntbMsg14SafetyMessage As Global.System.Data.DataColumn
        
        Private columntbVendorId As Global.System.Data.DataColumn
        
        Private columnchkMsg1Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg2Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg3Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg4Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg5Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg6Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg7Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg8Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg9Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg10Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg11Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg12Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg13Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg14Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg15Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg16Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg17Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg18Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg19Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg20Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg21Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg22Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg23Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg24Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg25Xmit As Global.System.Data.DataColumn
        
        Private columnchkMsg26Xmit As Global.System.Data.DataColumn
        
        Private columnchkOffPositionInd As Global.System.Data.DataColumn
        
        Private columnAtoNStatus As Global.System.Data.DataColumn
        
        Private columnchkVirtualAtonFlag As Global.System.Data.DataColumn
        
        Private columnchkLinkGPS As Global.System.Data.DataColumn
        
        Private columncmbGPS As Global.System.Data.DataColumn
        
        Public Event dtTargetRowChanging As dtTargetRowChangeEventHandler
        
        Public Event dtTargetRowChanged As dtTargetRowChangeEventHandler
        
        Public Event dtTargetRowDeleting As dtTargetRowChangeEventHandler
        
        Public Event dtTargetRowDeleted As dtTargetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbCOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbCOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbHDGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbHDG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbROTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbROT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbAltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbAltitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbNavStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbNavStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkSpecManIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkSpecManInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkOwnShipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkOwnShip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSelectedPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbInterval1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbInterval2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalMessage18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbIntervalMessage18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalMessage19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbIntervalMessage19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalMessage24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbIntervalMessage24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalMessage14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntbIntervalMessage14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbMsg14SafetyMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbMsg14SafetyMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbVendorIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbVendorId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg1XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg1Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg2XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg2Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg3XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg3Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg4XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg4Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg5XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg5Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg6XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg6Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg7XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg7Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg8XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg8Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg9XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg9Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg10XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg10Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg11XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg11Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg12XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg12Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg13XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg13Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg14XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg14Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg15XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg15Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg16XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg16Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg17XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg17Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg18XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg18Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg19XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg19Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg20XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg20Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg21XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg21Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg22XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg22Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg23XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg23Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg24XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg24Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg25XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg25Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg26XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkMsg26Xmit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkOffPositionIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkOffPositionInd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AtoNStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAtoNStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVirtualAtonFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVirtualAtonFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkLinkGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkLinkGPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtTargetRow
            Get
                Return CType(Me.Rows(index),dtTargetRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtTargetRow(ByVal row As dtTargetRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
