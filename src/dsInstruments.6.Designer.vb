Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtGPSDataTable
        Inherits Global.System.Data.DataTable
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columntbMMSI As Global.System.Data.DataColumn
        
        Private columntbName As Global.System.Data.DataColumn
        
        Private columntbCallSign As Global.System.Data.DataColumn
        
        Private columntbIMO_No As Global.System.Data.DataColumn
        
        Private columncmbTypeOfShip As Global.System.Data.DataColumn
        
        Private columncmbTypeOfCargo As Global.System.Data.DataColumn
        
        Private columncmbPositionDevice As Global.System.Data.DataColumn
        
        Private columncmbPositionAccuracy As Global.System.Data.DataColumn
        
        Private columnchkRAIM As Global.System.Data.DataColumn
        
        Private columntbDim_A As Global.System.Data.DataColumn
        
        Private columntbDim_B As Global.System.Data.DataColumn
        
        Private columntbDim_C As Global.System.Data.DataColumn
        
        Private columntbDim_D As Global.System.Data.DataColumn
        
        Private columntbDestination As Global.System.Data.DataColumn
        
        Private columndtpETA As Global.System.Data.DataColumn
        
        Private columntbDraught As Global.System.Data.DataColumn
        
        Private columnchkClassB_Unit As Global.System.Data.DataColumn
        
        Private columnchkClassB_Display As Global.System.Data.DataColumn
        
        Private columnchkClassB_DSC As Global.System.Data.DataColumn
        
        Private columnchkClassB_Band As Global.System.Data.DataColumn
        
        Private columnchkClassB_Msg22 As Global.System.Data.DataColumn
        
        Private columnchkAssignedMode As Global.System.Data.DataColumn
        
        Private columnchkDTE As Global.System.Data.DataColumn
        
        Private columnCommStateSelFlag As Global.System.Data.DataColumn
        
        Private columnCommState As Global.System.Data.DataColumn
        
        Private columnAIS_VersionIndicator As Global.System.Data.DataColumn
        
        Private columnAltitude_Sensor As Global.System.Data.DataColumn
        
        Private columnSAR_Flags As Global.System.Data.DataColumn
        
        Private columnOut_of_Position As Global.System.Data.DataColumn
        
        Private columnVirtual_Transmission As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        Private columntbSOG As Global.System.Data.DataColumn
        
        Private column36 As Global.System.Data.DataColumn
        
        Private column37 As Global.System.Data.DataColumn
        
        Private column38 As Global.System.Data.DataColumn
        
        Private column39 As Global.System.Data.DataColumn
        
        Private column40 As Global.System.Data.DataColumn
        
        Private column41 As Global.System.Data.DataColumn
        
        Private column42 As Global.System.Data.DataColumn
        
        Private column43 As Global.System.Data.DataColumn
        
        Private column44 As Global.System.Data.DataColumn
        
        Private column45 As Global.System.Data.DataColumn
        
        Private column46 As Global.System.Data.DataColumn
        
        Private column47 As Global.System.Data.DataColumn
        
        Private column48 As Global.System.Data.DataColumn
        
        Private column49 As Global.System.Data.DataColumn
        
        Private column50 As Global.System.Data.DataColumn
        
        Private column51 As Global.System.Data.DataColumn
        
        Private column52 As Global.System.Data.DataColumn
        
        Private column53 As Global.System.Data.DataColumn
        
        Private column54 As Global.System.Data.DataColumn
        
        Private column55 As Global.System.Data.DataColumn
        
        Private column56 As Global.System.Data.DataColumn
        
        Private column57 As Global.System.Data.DataColumn
        
        Private column58 As Global.System.Data.DataColumn
        
        Private column59 As Global.System.Data.DataColumn
        
        Private column60 As Global.System.Data.DataColumn
        
        Private column61 As Global.System.Data.DataColumn
        
        Private column62 As Global.System.Data.DataColumn
        
        Private column63 As Global.System.Data.DataColumn
        
        Private column64 As Global.System.Data.DataColumn
        
        Private column65 As Global.System.Data.DataColumn
        
        Private column66 As Global.System.Data.DataColumn
        
        Private column67 As Global.System.Data.DataColumn
        
        Private column68 As Global.System.Data.DataColumn
        
        Private column69 As Global.System.Data.DataColumn
        
        Private column70 As Global.System.Data.DataColumn
        
        Private column71 As Global.System.Data.DataColumn
        
        Private column72 As Global.System.Data.DataColumn
        
        Private column73 As Global.System.Data.DataColumn
        
        Private column74 As Global.System.Data.DataColumn
        
        Private column75 As Global.System.Data.DataColumn
        
        Private column76 As Global.System.Data.DataColumn
        
        Private column77 As Global.System.Data.DataColumn
        
        Private column78 As Global.System.Data.DataColumn
        
        Private column79 As Global.System.Data.DataColumn
        
        Private column80 As Global.System.Data.DataColumn
        
        Private column81 As Global.System.Data.DataColumn
        
        Private column82 As Global.System.Data.DataColumn
        
        Private column83 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtTarget"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbMMSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbMMSI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbCallSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbCallSign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIMO_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbIMO_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbTypeOfShipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbTypeOfShip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbTypeOfCargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbTypeOfCargo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbPositionDeviceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbPositionDevice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbPositionAccuracyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbPositionAccuracy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkRAIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkRAIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbDim_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDim_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbDim_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDim_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbDim_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDim_C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbDim_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDim_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbDestinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDestination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtpETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtpETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbDraughtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDraught
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkClassB_UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkClassB_Unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkClassB_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkClassB_Display
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkClassB_DSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkClassB_DSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkClassB_BandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkClassB_Band
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkClassB_Msg22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkClassB_Msg22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkAssignedModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkAssignedMode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkDTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommStateSelFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommStateSelFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AIS_VersionIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAIS_VersionIndicator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Altitude_SensorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltitude_Sensor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SAR_FlagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAR_Flags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Out_of_PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut_of_Position
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Virtual_TransmissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVirtual_Transmission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LongitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbSOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSOG
            End Get
        End Property
        
    End Class
    
End Class
