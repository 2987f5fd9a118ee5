Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private npP6VA7BXc As Global.System.Data.DataColumn
        
        Private Xe76wJAaMG As Global.System.Data.DataColumn
        
        Private hr36567KKC As Global.System.Data.DataColumn
        
        Private YDW6uNEiJ6 As Global.System.Data.DataColumn
        
        Private SWB6yuWfvV As Global.System.Data.DataColumn
        
        Private Nll6zPyJ9B As Global.System.Data.DataColumn
        
        Private nk7ipDtfwd As Global.System.Data.DataColumn
        
        Private fkKil67B9X As Global.System.Data.DataColumn
        
        Private K5ti9TPpUW As Global.System.Data.DataColumn
        
        Private vuaiEh3SLD As Global.System.Data.DataColumn
        
        Private z6Mixs2oby As Global.System.Data.DataColumn
        
        Private NbiiZ2M5Cg As Global.System.Data.DataColumn
        
        Private LkJi12pDmh As Global.System.Data.DataColumn
        
        Private sIxinETpTW As Global.System.Data.DataColumn
        
        Private ah8iD5hu99 As Global.System.Data.DataColumn
        
        Private a8oiKCq1h4 As Global.System.Data.DataColumn
        
        Private alQiWDqsCs As Global.System.Data.DataColumn
        
        Private XcJiLNJ6OK As Global.System.Data.DataColumn
        
        Private dRkiNMLJe7 As Global.System.Data.DataColumn
        
        Private Lv9iILBCUd As Global.System.Data.DataColumn
        
        Private KEbioe6WFX As Global.System.Data.DataColumn
        
        Private Nqxi6iBUqu As Global.System.Data.DataColumn
        
        Private XEqii1U6L2 As Global.System.Data.DataColumn
        
        Private WsFiC6xCHu As Global.System.Data.DataColumn
        
        Private AJciRUxW5F As Global.System.Data.DataColumn
        
        Private D7jiY2t3YV As Global.System.Data.DataColumn
        
        Private sLmiUxDqfL As Global.System.Data.DataColumn
        
        Private B28iG9hxZf As Global.System.Data.DataColumn
        
        Private BdGikDieXM As Global.System.Data.DataColumn
        
        Private aEVisAon1i As Global.System.Data.DataColumn
        
        Private N0EiQ5mtqK As Global.System.Data.DataColumn
        
        Private Ae0iB1kAQT As Global.System.Data.DataColumn
        
        Private g1JiHees58 As Global.System.Data.DataColumn
        
        Private RsDiaph1Vt As Global.System.Data.DataColumn
        
        Private DIii7EpqOV As Global.System.Data.DataColumn
        
        Private ytJibWmNS6 As Global.System.Data.DataColumn
        
        Private eaBit5R1CM As Global.System.Data.DataColumn
        
        Private fxQimXCsjO As Global.System.Data.DataColumn
        
        Private FwVi2QfQUn As Global.System.Data.DataColumn
        
        Private hdhigyQEAM As Global.System.Data.DataColumn
        
        Private CToiMNaxHS As Global.System.Data.DataColumn
        
        Private XIxiPWmTIm As Global.System.Data.DataColumn
        
        Private W6div5Xhq4 As Global.System.Data.DataColumn
        
        Private sM1iOsYiCu As Global.System.Data.DataColumn
        
        Private kgaiXySHqw As Global.System.Data.DataColumn
        
        Private RgmijbZRsm As Global.System.Data.DataColumn
        
        Private BX2ieBvn9A As Global.System.Data.DataColumn
        
        Public Event dtTargetRowChanging As dtTargetRowChangeEventHandler
        
        Public Event dtTargetRowChanged As dtTargetRowChangeEventHandler
        
        Public Event dtTargetRowDeleting As dtTargetRowChangeEventHandler
        
        Public Event dtTargetRowDeleted As dtTargetRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbCOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.npP6VA7BXc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbHDGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Xe76wJAaMG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbROTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.hr36567KKC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbAltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.YDW6uNEiJ6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbNavStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.SWB6yuWfvV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkSpecManIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Nll6zPyJ9B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkOwnShipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.nk7ipDtfwd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.fkKil67B9X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbInterval1Column() As Global.System.Data.DataColumn
            Get
                Return Me.K5ti9TPpUW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbInterval2Column() As Global.System.Data.DataColumn
            Get
                Return Me.vuaiEh3SLD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalMessage18Column() As Global.System.Data.DataColumn
            Get
                Return Me.z6Mixs2oby
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalMessage19Column() As Global.System.Data.DataColumn
            Get
                Return Me.NbiiZ2M5Cg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalMessage24Column() As Global.System.Data.DataColumn
            Get
                Return Me.LkJi12pDmh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalMessage14Column() As Global.System.Data.DataColumn
            Get
                Return Me.sIxinETpTW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbMsg14SafetyMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ah8iD5hu99
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbVendorIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.a8oiKCq1h4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg1XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.alQiWDqsCs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg2XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.XcJiLNJ6OK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg3XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dRkiNMLJe7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg4XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Lv9iILBCUd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg5XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.KEbioe6WFX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg6XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Nqxi6iBUqu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg7XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.XEqii1U6L2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg8XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.WsFiC6xCHu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg9XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.AJciRUxW5F
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg10XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.D7jiY2t3YV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg11XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.sLmiUxDqfL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg12XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.B28iG9hxZf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg13XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.BdGikDieXM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg14XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.aEVisAon1i
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg15XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.N0EiQ5mtqK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg16XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Ae0iB1kAQT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg17XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.g1JiHees58
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg18XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.RsDiaph1Vt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg19XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.DIii7EpqOV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg20XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ytJibWmNS6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg21XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.eaBit5R1CM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg22XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.fxQimXCsjO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg23XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.FwVi2QfQUn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg24XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.hdhigyQEAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg25XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.CToiMNaxHS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMsg26XmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.XIxiPWmTIm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkOffPositionIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.W6div5Xhq4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AtoNStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.sM1iOsYiCu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVirtualAtonFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.kgaiXySHqw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkLinkGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.RgmijbZRsm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.BX2ieBvn9A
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
