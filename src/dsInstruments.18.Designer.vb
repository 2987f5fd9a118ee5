Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtHeadingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtVelocityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columntbTag As Global.System.Data.DataColumn
        
        Private columnudWaterSpeedLong As Global.System.Data.DataColumn
        
        Private columnudGroundSpeedLong As Global.System.Data.DataColumn
        
        Private columnudOffset As Global.System.Data.DataColumn
        
        Private columnudSternSpeedGround As Global.System.Data.DataColumn
        
        Private columnudWaterSpeedTrans As Global.System.Data.DataColumn
        
        Private columnudGroundSpeedTrans As Global.System.Data.DataColumn
        
        Private columnudSternSpeedWater As Global.System.Data.DataColumn
        
        Private columnudTrip As Global.System.Data.DataColumn
        
        Private columnudTotal As Global.System.Data.DataColumn
        
        Private columnoptNative As Global.System.Data.DataColumn
        
        Private columnoptII As Global.System.Data.DataColumn
        
        Private columnoptP As Global.System.Data.DataColumn
        
        Private columnstrP As Global.System.Data.DataColumn
        
        Private columnchkVHW As Global.System.Data.DataColumn
        
        Private columnchkVLW As Global.System.Data.DataColumn
        
        Private columnchkVBW As Global.System.Data.DataColumn
        
        Private columntbInterval As Global.System.Data.DataColumn
        
        Private columncmbSelectedPort As Global.System.Data.DataColumn
        
        Private columnchkCheckSum As Global.System.Data.DataColumn
        
        Private columncmbWaterspeedValid As Global.System.Data.DataColumn
        
        Private columncmbGroundSpeedValid As Global.System.Data.DataColumn
        
        Private columncmbSternSpeedGroundValid As Global.System.Data.DataColumn
        
        Private columncmbSternSpeedWaterValid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtVelocity"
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
        Public ReadOnly Property tbTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbTag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udWaterSpeedLongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudWaterSpeedLong
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udGroundSpeedLongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudGroundSpeedLong
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udSternSpeedGroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSternSpeedGround
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udWaterSpeedTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudWaterSpeedTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udGroundSpeedTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudGroundSpeedTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udSternSpeedWaterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSternSpeedWater
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udTripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudTrip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optNativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptNative
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstrP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVHWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVHW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVLWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVLW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVBWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVBW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSelectedPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbWaterspeedValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbWaterspeedValid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbGroundSpeedValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGroundSpeedValid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSternSpeedGroundValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSternSpeedGroundValid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSternSpeedWaterValidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbSternSpeedWaterValid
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtVelocityRow
            Get
                Return CType(Me.Rows(index),dtVelocityRow)
            End Get
        End Property
        
        Public Event dtVelocityRowChanging As dtVelocityRowChangeEventHandler
        
        Public Event dtVelocityRowChanged As dtVelocityRowChangeEventHandler
        
        Public Event dtVelocityRowDeleting As dtVelocityRowChangeEventHandler
        
        Public Event dtVelocityRowDeleted As dtVelocityRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtVelocityRow(ByVal row As dtVelocityRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
