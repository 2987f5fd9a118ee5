Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSounderRow
        Inherits Global.System.Data.DataRow

        Private tabledtSounder As dtSounderDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtSounder = CType(Me.Table,dtSounderDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsIDNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IstbTagNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udDepth() As String
            Get
                If Me.IsudDepthNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.udDepthColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.udDepthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optFeet() As Boolean
            Get
                If Me.IsoptFeetNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.optFeetColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.optFeetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optMeters() As Boolean
            Get
                If Me.IsoptMetersNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.optMetersColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.optMetersColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optFathoms() As Boolean
            Get
                If Me.IsoptFathomsNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.optFathomsColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.optFathomsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udRandomVar() As String
            Get
                If Me.IsudRandomVarNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.udRandomVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.udRandomVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udOffset() As String
            Get
                If Me.IsudOffsetNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.udOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.udOffsetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optToWaterline() As Boolean
            Get
                If Me.IsoptToWaterlineNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.optToWaterlineColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.optToWaterlineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optToKeel() As Boolean
            Get
                If Me.IsoptToKeelNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.optToKeelColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.optToKeelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optNative() As Boolean
            Get
                If Me.IsoptNativeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.optNativeColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.optNativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            Get
                If Me.IsoptIINull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.optIIColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.optIIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            Get
                If Me.IsoptPNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.optPColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.optPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                If Me.IsstrPNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.strPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDBT() As Boolean
            Get
                If Me.IschkDBTNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.chkDBTColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.chkDBTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDPT() As Boolean
            Get
                If Me.IschkDPTNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.chkDPTColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.chkDPTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDBK() As Boolean
            Get
                If Me.IschkDBKNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.chkDBKColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.chkDBKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDBS() As Boolean
            Get
                If Me.IschkDBSNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.chkDBSColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.chkDBSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IstbIntervalNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                If Me.IscmbSelectedPortNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.cmbSelectedPortColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                If Me.IschkCheckSumNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.chkCheckSumColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udMaxRange() As String
            Get
                If Me.IsudMaxRangeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtSounder.udMaxRangeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtSounder.udMaxRangeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tabledtSounder.IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbTagNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.tbTagColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbTagNull()
            Me(Me.tabledtSounder.tbTagColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudDepthNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.udDepthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudDepthNull()
            Me(Me.tabledtSounder.udDepthColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptFeetNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.optFeetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptFeetNull()
            Me(Me.tabledtSounder.optFeetColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptMetersNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.optMetersColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptMetersNull()
            Me(Me.tabledtSounder.optMetersColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptFathomsNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.optFathomsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptFathomsNull()
            Me(Me.tabledtSounder.optFathomsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudRandomVarNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.udRandomVarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudRandomVarNull()
            Me(Me.tabledtSounder.udRandomVarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudOffsetNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.udOffsetColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudOffsetNull()
            Me(Me.tabledtSounder.udOffsetColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptToWaterlineNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.optToWaterlineColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptToWaterlineNull()
            Me(Me.tabledtSounder.optToWaterlineColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptToKeelNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.optToKeelColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptToKeelNull()
            Me(Me.tabledtSounder.optToKeelColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptNativeNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.optNativeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptNativeNull()
            Me(Me.tabledtSounder.optNativeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptIINull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.optIIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptIINull()
            Me(Me.tabledtSounder.optIIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptPNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.optPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptPNull()
            Me(Me.tabledtSounder.optPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrPNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.strPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrPNull()
            Me(Me.tabledtSounder.strPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkDBTNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.chkDBTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkDBTNull()
            Me(Me.tabledtSounder.chkDBTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkDPTNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.chkDPTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkDPTNull()
            Me(Me.tabledtSounder.chkDPTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkDBKNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.chkDBKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkDBKNull()
            Me(Me.tabledtSounder.chkDBKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkDBSNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.chkDBSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkDBSNull()
            Me(Me.tabledtSounder.chkDBSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIntervalNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.tbIntervalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIntervalNull()
            Me(Me.tabledtSounder.tbIntervalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbSelectedPortNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.cmbSelectedPortColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbSelectedPortNull()
            Me(Me.tabledtSounder.cmbSelectedPortColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkCheckSumNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.chkCheckSumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkCheckSumNull()
            Me(Me.tabledtSounder.chkCheckSumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudMaxRangeNull() As Boolean
            Return Me.IsNull(Me.tabledtSounder.udMaxRangeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudMaxRangeNull()
            Me(Me.tabledtSounder.udMaxRangeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtHeadingRow
        Inherits Global.System.Data.DataRow

        Private tabledtHeading As dtHeadingDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtHeading = CType(Me.Table,dtHeadingDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsIDNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IstbTagNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udHeading() As String
            Get
                If Me.IsudHeadingNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.udHeadingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.udHeadingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udMagDev() As String
            Get
                If Me.IsudMagDevNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.udMagDevColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.udMagDevColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udMagVar() As String
            Get
                If Me.IsudMagVarNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.udMagVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.udMagVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optEastVar() As Boolean
            Get
                If Me.IsoptEastVarNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.optEastVarColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.optEastVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optWestVar() As Boolean
            Get
                If Me.IsoptWestVarNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.optWestVarColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.optWestVarColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optEastDev() As Boolean
            Get
                If Me.IsoptEastDevNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.optEastDevColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.optEastDevColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optWestDev() As Boolean
            Get
                If Me.IsoptWestDevNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.optWestDevColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.optWestDevColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCopyFromSU() As Boolean
            Get
                If Me.IschkCopyFromSUNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.chkCopyFromSUColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.chkCopyFromSUColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            Get
                If Me.IsoptIINull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.optIIColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.optIIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optNative() As Boolean
            Get
                If Me.IsoptNativeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.optNativeColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.optNativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            Get
                If Me.IsoptPNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.optPColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.optPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                If Me.IsstrPNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.strPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.strPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkHDG() As Boolean
            Get
                If Me.IschkHDGNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.chkHDGColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.chkHDGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkHDT() As Boolean
            Get
                If Me.IschkHDTNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.chkHDTColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.chkHDTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkHDM() As Boolean
            Get
                If Me.IschkHDMNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.chkHDMColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.chkHDMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IstbIntervalNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                If Me.IscmbSelectedPortNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.cmbSelectedPortColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                If Me.IschkCheckSumNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.chkCheckSumColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDynamic() As Boolean
            Get
                If Me.IschkDynamicNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.chkDynamicColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.chkDynamicColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkROT() As Boolean
            Get
                If Me.IschkROTNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtHeading.chkROTColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtHeading.chkROTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tabledtHeading.IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbTagNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.tbTagColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbTagNull()
            Me(Me.tabledtHeading.tbTagColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudHeadingNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.udHeadingColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudHeadingNull()
            Me(Me.tabledtHeading.udHeadingColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudMagDevNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.udMagDevColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudMagDevNull()
            Me(Me.tabledtHeading.udMagDevColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudMagVarNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.udMagVarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudMagVarNull()
            Me(Me.tabledtHeading.udMagVarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptEastVarNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.optEastVarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptEastVarNull()
            Me(Me.tabledtHeading.optEastVarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptWestVarNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.optWestVarColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptWestVarNull()
            Me(Me.tabledtHeading.optWestVarColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptEastDevNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.optEastDevColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptEastDevNull()
            Me(Me.tabledtHeading.optEastDevColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptWestDevNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.optWestDevColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptWestDevNull()
            Me(Me.tabledtHeading.optWestDevColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkCopyFromSUNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.chkCopyFromSUColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkCopyFromSUNull()
            Me(Me.tabledtHeading.chkCopyFromSUColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptIINull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.optIIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptIINull()
            Me(Me.tabledtHeading.optIIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptNativeNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.optNativeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptNativeNull()
            Me(Me.tabledtHeading.optNativeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptPNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.optPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptPNull()
            Me(Me.tabledtHeading.optPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrPNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.strPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrPNull()
            Me(Me.tabledtHeading.strPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkHDGNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.chkHDGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkHDGNull()
            Me(Me.tabledtHeading.chkHDGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkHDTNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.chkHDTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkHDTNull()
            Me(Me.tabledtHeading.chkHDTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkHDMNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.chkHDMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkHDMNull()
            Me(Me.tabledtHeading.chkHDMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIntervalNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.tbIntervalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIntervalNull()
            Me(Me.tabledtHeading.tbIntervalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbSelectedPortNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.cmbSelectedPortColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbSelectedPortNull()
            Me(Me.tabledtHeading.cmbSelectedPortColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkCheckSumNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.chkCheckSumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkCheckSumNull()
            Me(Me.tabledtHeading.chkCheckSumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkDynamicNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.chkDynamicColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkDynamicNull()
            Me(Me.tabledtHeading.chkDynamicColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkROTNull() As Boolean
            Return Me.IsNull(Me.tabledtHeading.chkROTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkROTNull()
            Me(Me.tabledtHeading.chkROTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtGPSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As dtGPSRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtGPSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtGPSRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtSounderRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As dtSounderRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtSounderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtSounderRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtTargetRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As dtTargetRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtTargetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtTargetRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtWeatherRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As dtWeatherRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dtWeatherRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dtWeatherRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
