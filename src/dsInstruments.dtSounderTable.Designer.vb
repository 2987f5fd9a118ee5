Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtWeatherDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtSounderDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columntbTag As Global.System.Data.DataColumn
        
        Private columnudDepth As Global.System.Data.DataColumn
        
        Private columnoptFeet As Global.System.Data.DataColumn
        
        Private columnoptMeters As Global.System.Data.DataColumn
        
        Private columnoptFathoms As Global.System.Data.DataColumn
        
        Private columnudRandomVar As Global.System.Data.DataColumn
        
        Private columnudOffset As Global.System.Data.DataColumn
        
        Private columnoptToWaterline As Global.System.Data.DataColumn
        
        Private columnoptToKeel As Global.System.Data.DataColumn
        
        Private columnoptNative As Global.System.Data.DataColumn
        
        Private columnoptII As Global.System.Data.DataColumn
        
        Private columnoptP As Global.System.Data.DataColumn
        
        Private columnstrP As Global.System.Data.DataColumn
        
        Private columnchkDBT As Global.System.Data.DataColumn
        
        Private columnchkDPT As Global.System.Data.DataColumn
        
        Private columnchkDBK As Global.System.Data.DataColumn
        
        Private columnchkDBS As Global.System.Data.DataColumn
        
        Private columntbInterval As Global.System.Data.DataColumn
        
        Private columncmbSelectedPort As Global.System.Data.DataColumn
        
        Private columnchkCheckSum As Global.System.Data.DataColumn
        
        Private columnudMaxRange As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtSounder"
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
        Public ReadOnly Property udDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optFeetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFeet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optMetersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptMeters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optFathomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFathoms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udRandomVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudRandomVar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optToWaterlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptToWaterline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optToKeelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptToKeel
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
        Public ReadOnly Property chkDBTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDBT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkDPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkDBKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDBK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkDBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDBS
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
        Public ReadOnly Property udMaxRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudMaxRange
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtSounderRow
            Get
                Return CType(Me.Rows(index),dtSounderRow)
            End Get
        End Property
        
        Public Event dtSounderRowChanging As dtSounderRowChangeEventHandler
        
        Public Event dtSounderRowChanged As dtSounderRowChangeEventHandler
        
        Public Event dtSounderRowDeleting As dtSounderRowChangeEventHandler
        
        Public Event dtSounderRowDeleted As dtSounderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtSounderRow(ByVal row As dtSounderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtSounderRow( _
                    ByVal ID As String,  _
                    ByVal tbTag As String,  _
                    ByVal udDepth As String,  _
                    ByVal optFeet As Boolean,  _
                    ByVal optMeters As Boolean,  _
                    ByVal optFathoms As Boolean,  _
                    ByVal udRandomVar As String,  _
                    ByVal udOffset As String,  _
                    ByVal optToWaterline As Boolean,  _
                    ByVal optToKeel As Boolean,  _
                    ByVal optNative As Boolean,  _
                    ByVal optII As Boolean,  _
                    ByVal optP As Boolean,  _
                    ByVal strP As String,  _
                    ByVal chkDBT As Boolean,  _
                    ByVal chkDPT As Boolean,  _
                    ByVal chkDBK As Boolean,  _
                    ByVal chkDBS As Boolean,  _
                    ByVal tbInterval As String,  _
                    ByVal cmbSelectedPort As Integer,  _
                    ByVal chkCheckSum As Boolean,  _
                    ByVal udMaxRange As String) As dtSounderRow
            Dim rowdtSounderRow As dtSounderRow = CType(Me.NewRow,dtSounderRow)
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, udDepth, optFeet, optMeters, optFathoms, udRandomVar, udOffset, optToWaterline, optToKeel, optNative, optII, optP, strP, chkDBT, chkDPT, chkDBK, chkDBS, tbInterval, cmbSelectedPort, chkCheckSum, udMaxRange}
            rowdtSounderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtSounderRow)
            Return rowdtSounderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtSounderDataTable = CType(MyBase.Clone,dtSounderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtSounderDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columntbTag = MyBase.Columns("tbTag")
            Me.columnudDepth = MyBase.Columns("udDepth")
            Me.columnoptFeet = MyBase.Columns("optFeet")
            Me.columnoptMeters = MyBase.Columns("optMeters")
            Me.columnoptFathoms = MyBase.Columns("optFathoms")
            Me.columnudRandomVar = MyBase.Columns("udRandomVar")
            Me.columnudOffset = MyBase.Columns("udOffset")
            Me.columnoptToWaterline = MyBase.Columns("optToWaterline")
            Me.columnoptToKeel = MyBase.Columns("optToKeel")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkDBT = MyBase.Columns("chkDBT")
            Me.columnchkDPT = MyBase.Columns("chkDPT")
            Me.columnchkDBK = MyBase.Columns("chkDBK")
            Me.columnchkDBS = MyBase.Columns("chkDBS")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columnudMaxRange = MyBase.Columns("udMaxRange")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn("tbTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columnudDepth = New Global.System.Data.DataColumn("udDepth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudDepth)
            Me.columnoptFeet = New Global.System.Data.DataColumn("optFeet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFeet)
            Me.columnoptMeters = New Global.System.Data.DataColumn("optMeters", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptMeters)
            Me.columnoptFathoms = New Global.System.Data.DataColumn("optFathoms", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFathoms)
            Me.columnudRandomVar = New Global.System.Data.DataColumn("udRandomVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudRandomVar)
            Me.columnudOffset = New Global.System.Data.DataColumn("udOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudOffset)
            Me.columnoptToWaterline = New Global.System.Data.DataColumn("optToWaterline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptToWaterline)
            Me.columnoptToKeel = New Global.System.Data.DataColumn("optToKeel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptToKeel)
            Me.columnoptNative = New Global.System.Data.DataColumn("optNative", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptNative)
            Me.columnoptII = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnchkDBT = New Global.System.Data.DataColumn("chkDBT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDBT)
            Me.columnchkDPT = New Global.System.Data.DataColumn("chkDPT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDPT)
            Me.columnchkDBK = New Global.System.Data.DataColumn("chkDBK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDBK)
            Me.columnchkDBS = New Global.System.Data.DataColumn("chkDBS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDBS)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columnudMaxRange = New Global.System.Data.DataColumn("udMaxRange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudMaxRange)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtSounderRowDeleted(Me, New dtSounderRowChangeEvent(CType(e.Row,dtSounderRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtSounderRowDeleting(Me, New dtSounderRowChangeEvent(CType(e.Row,dtSounderRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtSounderRow(ByVal row As dtSounderRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
