Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtWeatherDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _IDColumn As Global.System.Data.DataColumn
        
        Private _tbTagColumn As Global.System.Data.DataColumn
        
        Private _udWindSpeedColumn As Global.System.Data.DataColumn
        
        Private _optKnotsColumn As Global.System.Data.DataColumn
        
        Private _optMetersColumn As Global.System.Data.DataColumn
        
        Private _optKMColumn As Global.System.Data.DataColumn
        
        Private _udRandomVarColumn As Global.System.Data.DataColumn
        
        Private _udWindAngleColumn As Global.System.Data.DataColumn
        
        Private _optWindAngleTrueColumn As Global.System.Data.DataColumn
        
        Private _optWindAngleRelativeColumn As Global.System.Data.DataColumn
        
        Private _udRandomWindShiftColumn As Global.System.Data.DataColumn
        
        Private _udWaterTemperatureColumn As Global.System.Data.DataColumn
        
        Private _optWIColumn As Global.System.Data.DataColumn
        
        Private _optIIColumn As Global.System.Data.DataColumn
        
        Private _optPColumn As Global.System.Data.DataColumn
        
        Private _strPColumn As Global.System.Data.DataColumn
        
        Private _chkMWDColumn As Global.System.Data.DataColumn
        
        Private _chkMWVColumn As Global.System.Data.DataColumn
        
        Private _chkVWRColumn As Global.System.Data.DataColumn
        
        Private _chkVWTColumn As Global.System.Data.DataColumn
        
        Private _chkMTWColumn As Global.System.Data.DataColumn
        
        Private _tbIntervalColumn As Global.System.Data.DataColumn
        
        Private _cmbSelectedPortColumn As Global.System.Data.DataColumn
        
        Private _chkCheckSumColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtWeather"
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
                Return Me._IDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me._tbTagColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udWindSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._udWindSpeedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optKnotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._optKnotsColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optMetersColumn() As Global.System.Data.DataColumn
            Get
                Return Me._optMetersColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optKMColumn() As Global.System.Data.DataColumn
            Get
                Return Me._optKMColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udRandomVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me._udRandomVarColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udWindAngleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._udWindAngleColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optWindAngleTrueColumn() As Global.System.Data.DataColumn
            Get
                Return Me._optWindAngleTrueColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optWindAngleRelativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._optWindAngleRelativeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udRandomWindShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me._udRandomWindShiftColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udWaterTemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me._udWaterTemperatureColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optWIColumn() As Global.System.Data.DataColumn
            Get
                Return Me._optWIColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me._optIIColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._optPColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property strPColumn() As Global.System.Data.DataColumn
            Get
                Return Me._strPColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMWDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._chkMWDColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMWVColumn() As Global.System.Data.DataColumn
            Get
                Return Me._chkMWVColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVWRColumn() As Global.System.Data.DataColumn
            Get
                Return Me._chkVWRColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVWTColumn() As Global.System.Data.DataColumn
            Get
                Return Me._chkVWTColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkMTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me._chkMTWColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me._tbIntervalColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbSelectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me._cmbSelectedPortColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me._chkCheckSumColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtWeatherRow
            Get
                Return CType(Me.Rows(index),dtWeatherRow)
            End Get
        End Property
        
        Public Event dtWeatherRowChanging As dtWeatherRowChangeEventHandler
        
        Public Event dtWeatherRowChanged As dtWeatherRowChangeEventHandler
        
        Public Event dtWeatherRowDeleting As dtWeatherRowChangeEventHandler
        
        Public Event dtWeatherRowDeleted As dtWeatherRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtWeatherRow(ByVal row As dtWeatherRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._IDColumn = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._IDColumn)
            Me._tbTagColumn = New Global.System.Data.DataColumn("tbTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tbTagColumn)
            Me._udWindSpeedColumn = New Global.System.Data.DataColumn("udWindSpeed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._udWindSpeedColumn)
            Me._optKnotsColumn = New Global.System.Data.DataColumn("optKnots", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optKnotsColumn)
            Me._optMetersColumn = New Global.System.Data.DataColumn("optMeters", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optMetersColumn)
            Me._optKMColumn = New Global.System.Data.DataColumn("optKM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optKMColumn)
            Me._udRandomVarColumn = New Global.System.Data.DataColumn("udRandomVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._udRandomVarColumn)
            Me._udWindAngleColumn = New Global.System.Data.DataColumn("udWindAngle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._udWindAngleColumn)
            Me._optWindAngleTrueColumn = New Global.System.Data.DataColumn("optWindAngleTrue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optWindAngleTrueColumn)
            Me._optWindAngleRelativeColumn = New Global.System.Data.DataColumn("optWindAngleRelative", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optWindAngleRelativeColumn)
            Me._udRandomWindShiftColumn = New Global.System.Data.DataColumn("udRandomWindShift", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._udRandomWindShiftColumn)
            Me._udWaterTemperatureColumn = New Global.System.Data.DataColumn("udWaterTemperature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._udWaterTemperatureColumn)
            Me._optWIColumn = New Global.System.Data.DataColumn("optWI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optWIColumn)
            Me._optIIColumn = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optIIColumn)
            Me._optPColumn = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._optPColumn)
            Me._strPColumn = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._strPColumn)
            Me._chkMWDColumn = New Global.System.Data.DataColumn("chkMWD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._chkMWDColumn)
            Me._chkMWVColumn = New Global.System.Data.DataColumn("chkMWV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._chkMWVColumn)
            Me._chkVWRColumn = New Global.System.Data.DataColumn("chkVWR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._chkVWRColumn)
            Me._chkVWTColumn = New Global.System.Data.DataColumn("chkVWT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._chkVWTColumn)
            Me._chkMTWColumn = New Global.System.Data.DataColumn("chkMTW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._chkMTWColumn)
            Me._tbIntervalColumn = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tbIntervalColumn)
            Me._cmbSelectedPortColumn = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._cmbSelectedPortColumn)
            Me._chkCheckSumColumn = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._chkCheckSumColumn)
        End Sub
        
    End Class
    
End Class
