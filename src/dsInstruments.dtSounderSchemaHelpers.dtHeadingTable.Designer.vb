Option Strict Off
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtSounderDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetComplexTypeAttributes(ByVal e As Object) As Object
            Return CType(e,Global.System.Xml.Schema.XmlSchemaComplexType).Attributes
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub SetComplexTypeParticle(ByVal e As Object, ByVal o As Object)
            CType(e,Global.System.Xml.Schema.XmlSchemaComplexType).Particle = CType(o,Global.System.Xml.Schema.XmlSchemaParticle)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetDataSetSchemaSerializable(ByVal e As Object) As Object
            Return CType(e,dsInstruments).GetSchemaSerializable
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetSchemaTargetNamespace(ByVal e As Object) As Object
            Return CType(e,Global.System.Xml.Schema.XmlSchema).TargetNamespace
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function SchemaSetContains(ByVal e As Object, ByVal o As Object) As Boolean
            Return CType(e,Global.System.Xml.Schema.XmlSchemaSet).Contains(CStr(o))
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub WriteSchema(ByVal e As Object, ByVal o As Object)
            CType(e,Global.System.Xml.Schema.XmlSchema).Write(CType(o,Global.System.IO.Stream))
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetSchemas(ByVal e As Object, ByVal o As Object) As Object
            Return CType(e,Global.System.Xml.Schema.XmlSchemaSet).Schemas(CStr(o))
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetEnumeratorOf(ByVal e As Object) As Object
            Return CType(e,Global.System.Collections.IEnumerable).GetEnumerator
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetEnumeratorCurrent(ByVal e As Object) As Object
            Return CType(e,Global.System.Collections.IEnumerator).Current
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub SetStreamLength(ByVal e As Object, ByVal o As Long)
            CType(e,Global.System.IO.MemoryStream).SetLength(o)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetStreamLength(ByVal e As Object) As Long
            Return CType(e,Global.System.IO.MemoryStream).Length
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub SetStreamPosition(ByVal e As Object, ByVal o As Long)
            CType(e,Global.System.IO.MemoryStream).Position = o
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function GetStreamPosition(ByVal e As Object) As Long
            Return CType(e,Global.System.IO.MemoryStream).Position
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function ReadStreamByte(ByVal e As Object) As Integer
            Return CType(e,Global.System.IO.MemoryStream).ReadByte
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function MoveEnumeratorNext(ByVal e As Object) As Boolean
            Return CType(e,Global.System.Collections.IEnumerator).MoveNext
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Sub CloseStream(ByVal e As Object)
            CType(e,Global.System.IO.Stream).Close
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Shared Function AddSchema(ByVal e As Object, ByVal o As Object) As Object
            Return CType(e,Global.System.Xml.Schema.XmlSchemaSet).Add(CType(o,Global.System.Xml.Schema.XmlSchema))
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtHeadingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columntbTag As Global.System.Data.DataColumn
        
        Private columnudHeading As Global.System.Data.DataColumn
        
        Private columnudMagDev As Global.System.Data.DataColumn
        
        Private columnudMagVar As Global.System.Data.DataColumn
        
        Private columnoptEastVar As Global.System.Data.DataColumn
        
        Private columnoptWestVar As Global.System.Data.DataColumn
        
        Private columnoptEastDev As Global.System.Data.DataColumn
        
        Private columnoptWestDev As Global.System.Data.DataColumn
        
        Private columnchkCopyFromSU As Global.System.Data.DataColumn
        
        Private columnoptII As Global.System.Data.DataColumn
        
        Private columnoptNative As Global.System.Data.DataColumn
        
        Private columnoptP As Global.System.Data.DataColumn
        
        Private columnstrP As Global.System.Data.DataColumn
        
        Private columnchkHDG As Global.System.Data.DataColumn
        
        Private columnchkHDT As Global.System.Data.DataColumn
        
        Private columnchkHDM As Global.System.Data.DataColumn
        
        Private columntbInterval As Global.System.Data.DataColumn
        
        Private columncmbSelectedPort As Global.System.Data.DataColumn
        
        Private columnchkCheckSum As Global.System.Data.DataColumn
        
        Private columnchkDynamic As Global.System.Data.DataColumn
        
        Private columnchkROT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ""
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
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
        Public ReadOnly Property udHeadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudHeading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udMagDevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudMagDev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udMagVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudMagVar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optEastVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptEastVar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optWestVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptWestVar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optEastDevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptEastDev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optWestDevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptWestDev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCopyFromSUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCopyFromSU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optNativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptNative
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
        Public ReadOnly Property chkHDGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkHDG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkHDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkHDT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkHDMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkHDM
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
        Public ReadOnly Property chkDynamicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDynamic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkROTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkROT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtHeadingRow
            Get
                Return CType(Me.Rows(index),dtHeadingRow)
            End Get
        End Property
        
        Public Event dtHeadingRowChanging As dtHeadingRowChangeEventHandler
        
        Public Event dtHeadingRowChanged As dtHeadingRowChangeEventHandler
        
        Public Event dtHeadingRowDeleting As dtHeadingRowChangeEventHandler
        
        Public Event dtHeadingRowDeleted As dtHeadingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Public Overloads Sub AdddtHeadingRow(ByVal row As dtHeadingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Public Overloads Function AdddtHeadingRow( _
                    ByVal ID As String,  _
                    ByVal tbTag As String,  _
                    ByVal udHeading As String,  _
                    ByVal udMagDev As String,  _
                    ByVal udMagVar As String,  _
                    ByVal optEastVar As Boolean,  _
                    ByVal optWestVar As Boolean,  _
                    ByVal optEastDev As Boolean,  _
                    ByVal optWestDev As Boolean,  _
                    ByVal chkCopyFromSU As Boolean,  _
                    ByVal optII As Boolean,  _
                    ByVal optNative As Boolean,  _
                    ByVal optP As Boolean,  _
                    ByVal strP As String,  _
                    ByVal chkHDG As Boolean,  _
                    ByVal chkHDT As Boolean,  _
                    ByVal chkHDM As Boolean,  _
                    ByVal tbInterval As String,  _
                    ByVal cmbSelectedPort As Integer,  _
                    ByVal chkCheckSum As Boolean,  _
                    ByVal chkDynamic As Boolean,  _
                    ByVal chkROT As Boolean) As dtHeadingRow
            Dim rowdtHeadingRow As dtHeadingRow = CType(Me.NewRow,dtHeadingRow)
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, udHeading, udMagDev, udMagVar, optEastVar, optWestVar, optEastDev, optWestDev, chkCopyFromSU, optII, optNative, optP, strP, chkHDG, chkHDT, chkHDM, tbInterval, cmbSelectedPort, chkCheckSum, chkDynamic, chkROT}
            rowdtHeadingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtHeadingRow)
            Return rowdtHeadingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtHeadingDataTable = CType(MyBase.Clone,dtHeadingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtHeadingDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columntbTag = MyBase.Columns("tbTag")
            Me.columnudHeading = MyBase.Columns("udHeading")
            Me.columnudMagDev = MyBase.Columns("udMagDev")
            Me.columnudMagVar = MyBase.Columns("udMagVar")
            Me.columnoptEastVar = MyBase.Columns("optEastVar")
            Me.columnoptWestVar = MyBase.Columns("optWestVar")
            Me.columnoptEastDev = MyBase.Columns("optEastDev")
            Me.columnoptWestDev = MyBase.Columns("optWestDev")
            Me.columnchkCopyFromSU = MyBase.Columns("chkCopyFromSU")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptNative = MyBase.Columns("optNative")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkHDG = MyBase.Columns("chkHDG")
            Me.columnchkHDT = MyBase.Columns("chkHDT")
            Me.columnchkHDM = MyBase.Columns("chkHDM")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
            Me.columnchkDynamic = MyBase.Columns("chkDynamic")
            Me.columnchkROT = MyBase.Columns("chkROT")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn("tbTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columnudHeading = New Global.System.Data.DataColumn("udHeading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudHeading)
            Me.columnudMagDev = New Global.System.Data.DataColumn("udMagDev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudMagDev)
            Me.columnudMagVar = New Global.System.Data.DataColumn("udMagVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudMagVar)
            Me.columnoptEastVar = New Global.System.Data.DataColumn("optEastVar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptEastVar)
            Me.columnoptWestVar = New Global.System.Data.DataColumn("optWestVar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWestVar)
            Me.columnoptEastDev = New Global.System.Data.DataColumn("optEastDev", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptEastDev)
            Me.columnoptWestDev = New Global.System.Data.DataColumn("optWestDev", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWestDev)
            Me.columnchkCopyFromSU = New Global.System.Data.DataColumn("chkCopyFromSU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCopyFromSU)
            Me.columnoptII = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columnoptNative = New Global.System.Data.DataColumn("optNative", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptNative)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnchkHDG = New Global.System.Data.DataColumn("chkHDG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkHDG)
            Me.columnchkHDT = New Global.System.Data.DataColumn("chkHDT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkHDT)
            Me.columnchkHDM = New Global.System.Data.DataColumn("chkHDM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkHDM)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columnchkDynamic = New Global.System.Data.DataColumn("chkDynamic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDynamic)
            Me.columnchkROT = New Global.System.Data.DataColumn("chkROT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkROT)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtHeadingRowChanging(Me, New dtHeadingRowChangeEvent(CType(e.Row,dtHeadingRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtHeadingRowDeleted(Me, New dtHeadingRowChangeEvent(CType(e.Row,dtHeadingRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtHeadingRowDeleting(Me, New dtHeadingRowChangeEvent(CType(e.Row,dtHeadingRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtHeadingRow(ByVal row As dtHeadingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
