Option Strict Off
Option Explicit On

Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet

    Partial Public Class dtCommSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columntbMagVar As Global.System.Data.DataColumn

        Private columnrbMagVarEast As Global.System.Data.DataColumn

        Private columnrbMagVarWest As Global.System.Data.DataColumn

        Private columntbUTCoffset As Global.System.Data.DataColumn

        Private columnrbNauticalMiles As Global.System.Data.DataColumn

        Private columnrbKilometers As Global.System.Data.DataColumn

        Private columnrbVersion220 As Global.System.Data.DataColumn

        Private columnrbVersion230 As Global.System.Data.DataColumn

        Private columntbDiffAge As Global.System.Data.DataColumn

        Private columntbDiffStation As Global.System.Data.DataColumn

        Private columncmbLocalDatumCode As Global.System.Data.DataColumn

        Private columntbSubdivision As Global.System.Data.DataColumn

        Private columncmbRefDatumCode As Global.System.Data.DataColumn

        Private columntbLatOffset As Global.System.Data.DataColumn

        Private columncmbNS As Global.System.Data.DataColumn

        Private columntbLonOffset As Global.System.Data.DataColumn

        Private columncmbEW As Global.System.Data.DataColumn

        Private columntbAltOffset As Global.System.Data.DataColumn

        Private columntbLogFilePath As Global.System.Data.DataColumn

        Private columnudCCMaxVelocity As Global.System.Data.DataColumn

        Private columnudCCMaxAltitude As Global.System.Data.DataColumn

        Private columnudCCMaxRudder As Global.System.Data.DataColumn

        Private columnudInitRange As Global.System.Data.DataColumn

        Private columntbInitLatPos As Global.System.Data.DataColumn

        Private columntbInitLonPos As Global.System.Data.DataColumn

        Private columnrbSaveAlways As Global.System.Data.DataColumn

        Private columnrbSaveNever As Global.System.Data.DataColumn

        Private columnrbSaveAsk As Global.System.Data.DataColumn

        Private columnchkLogDateTime As Global.System.Data.DataColumn

        Private columnchkLogObjectID As Global.System.Data.DataColumn

        Private columnchkLogPort As Global.System.Data.DataColumn

        Private columnchkNGW1 As Global.System.Data.DataColumn

        Private columncmbNGW1Port As Global.System.Data.DataColumn

        Private columnchkNGT1 As Global.System.Data.DataColumn

        Private columncmbNGT1Port As Global.System.Data.DataColumn

        Private columnudNoOfDecimalsLatLon As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "dtGeneralSettings"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbMagVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbMagVar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rbMagVarEastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbMagVarEast
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rbMagVarWestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbMagVarWest
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbUTCoffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbUTCoffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rbNauticalMilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbNauticalMiles
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rbKilometersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbKilometers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rbVersion220Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbVersion220
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rbVersion230Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbVersion230
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbDiffAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDiffAge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbDiffStationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDiffStation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbLocalDatumCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbLocalDatumCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbSubdivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSubdivision
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbRefDatumCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbRefDatumCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbLatOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLatOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbNSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbNS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbLonOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLonOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbEWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbEW
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbAltOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbAltOffset
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbLogFilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLogFilePath
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udCCMaxVelocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudCCMaxVelocity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udCCMaxAltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudCCMaxAltitude
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udCCMaxRudderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudCCMaxRudder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udInitRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudInitRange
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbInitLatPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInitLatPos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tbInitLonPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInitLonPos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rbSaveAlwaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbSaveAlways
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rbSaveNeverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbSaveNever
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property rbSaveAskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbSaveAsk
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chkLogDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkLogDateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chkLogObjectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkLogObjectID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chkLogPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkLogPort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chkNGW1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkNGW1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbNGW1PortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbNGW1Port
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chkNGT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkNGT1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property cmbNGT1PortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbNGT1Port
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property udNoOfDecimalsLatLonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudNoOfDecimalsLatLon
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtGeneralSettingsRow
            Get
                Return CType(Me.Rows(index), dtGeneralSettingsRow)
            End Get
        End Property

        Public Event dtGeneralSettingsRowChanging As dtGeneralSettingsRowChangeEventHandler

        Public Event dtGeneralSettingsRowChanged As dtGeneralSettingsRowChangeEventHandler

        Public Event dtGeneralSettingsRowDeleting As dtGeneralSettingsRowChangeEventHandler

    End Class

End Class
