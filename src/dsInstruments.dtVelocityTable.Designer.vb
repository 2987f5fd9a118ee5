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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn("tbTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columnudWaterSpeedLong = New Global.System.Data.DataColumn("udWaterSpeedLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudWaterSpeedLong)
            Me.columnudGroundSpeedLong = New Global.System.Data.DataColumn("udGroundSpeedLong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudGroundSpeedLong)
            Me.columnudOffset = New Global.System.Data.DataColumn("udOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudOffset)
            Me.columnudSternSpeedGround = New Global.System.Data.DataColumn("udSternSpeedGround", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSternSpeedGround)
            Me.columnudWaterSpeedTrans = New Global.System.Data.DataColumn("udWaterSpeedTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudWaterSpeedTrans)
            Me.columnudGroundSpeedTrans = New Global.System.Data.DataColumn("udGroundSpeedTrans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudGroundSpeedTrans)
            Me.columnudSternSpeedWater = New Global.System.Data.DataColumn("udSternSpeedWater", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSternSpeedWater)
            Me.columnudTrip = New Global.System.Data.DataColumn("udTrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudTrip)
            Me.columnudTotal = New Global.System.Data.DataColumn("udTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudTotal)
            Me.columnoptNative = New Global.System.Data.DataColumn("optNative", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptNative)
            Me.columnoptII = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnchkVHW = New Global.System.Data.DataColumn("chkVHW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVHW)
            Me.columnchkVLW = New Global.System.Data.DataColumn("chkVLW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVLW)
            Me.columnchkVBW = New Global.System.Data.DataColumn("chkVBW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVBW)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columncmbWaterspeedValid = New Global.System.Data.DataColumn("cmbWaterspeedValid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbWaterspeedValid)
            Me.columncmbGroundSpeedValid = New Global.System.Data.DataColumn("cmbGroundSpeedValid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGroundSpeedValid)
            Me.columncmbSternSpeedGroundValid = New Global.System.Data.DataColumn("cmbSternSpeedGroundValid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSternSpeedGroundValid)
            Me.columncmbSternSpeedWaterValid = New Global.System.Data.DataColumn("cmbSternSpeedWaterValid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSternSpeedWaterValid)
        End Sub
        
    End Class
    
End Class
