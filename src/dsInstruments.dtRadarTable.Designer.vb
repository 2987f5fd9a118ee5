Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtVelocityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtRadarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columntbTag As Global.System.Data.DataColumn
        
        Private columnudTargetNumber As Global.System.Data.DataColumn
        
        Private columntbName As Global.System.Data.DataColumn
        
        Private columnchkReferenceTarget As Global.System.Data.DataColumn
        
        Private columnDegreesInputBox1 As Global.System.Data.DataColumn
        
        Private columnDegreesInputBox2 As Global.System.Data.DataColumn
        
        Private columncmbStatus As Global.System.Data.DataColumn
        
        Private columncmbType As Global.System.Data.DataColumn
        
        Private columndtpUTC As Global.System.Data.DataColumn
        
        Private columnudUTCOffset As Global.System.Data.DataColumn
        
        Private columnudCPADistance As Global.System.Data.DataColumn
        
        Private columnudCPATime As Global.System.Data.DataColumn
        
        Private columnudBearing As Global.System.Data.DataColumn
        
        Private columncmbBearing As Global.System.Data.DataColumn
        
        Private columnudCourse As Global.System.Data.DataColumn
        
        Private columncmbCourse As Global.System.Data.DataColumn
        
        Private columnudDistance As Global.System.Data.DataColumn
        
        Private columnudSpeed As Global.System.Data.DataColumn
        
        Private columnoptRA As Global.System.Data.DataColumn
        
        Private columnoptII As Global.System.Data.DataColumn
        
        Private columnoptP As Global.System.Data.DataColumn
        
        Private columnstrP As Global.System.Data.DataColumn
        
        Private columnchkTLL As Global.System.Data.DataColumn
        
        Private columnchkTTM As Global.System.Data.DataColumn
        
        Private columntbInterval As Global.System.Data.DataColumn
        
        Private columncmbSelectedPort As Global.System.Data.DataColumn
        
        Private columnchkCheckSum As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRadar"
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
        Public ReadOnly Property udTargetNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudTargetNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkReferenceTargetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkReferenceTarget
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DegreesInputBox1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreesInputBox1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DegreesInputBox2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreesInputBox2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dtpUTCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtpUTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udUTCOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudUTCOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udCPADistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudCPADistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udCPATimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudCPATime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udBearingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudBearing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbBearingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbBearing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udCourseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudCourse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbCourseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbCourse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udDistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudDistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udSpeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudSpeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptRA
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
        Public ReadOnly Property chkTLLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkTLL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkTTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkTTM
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRadarRow
            Get
                Return CType(Me.Rows(index),dtRadarRow)
            End Get
        End Property
        
        Public Event dtRadarRowChanging As dtRadarRowChangeEventHandler
        
        Public Event dtRadarRowChanged As dtRadarRowChangeEventHandler
        
        Public Event dtRadarRowDeleting As dtRadarRowChangeEventHandler
        
        Public Event dtRadarRowDeleted As dtRadarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRadarRow(ByVal row As dtRadarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRadarRow( _
                    ByVal ID As String,  _
                    ByVal tbTag As String,  _
                    ByVal udTargetNumber As String,  _
                    ByVal tbName As String,  _
                    ByVal chkReferenceTarget As Boolean,  _
                    ByVal DegreesInputBox1 As String,  _
                    ByVal DegreesInputBox2 As String,  _
                    ByVal cmbStatus As Integer,  _
                    ByVal cmbType As Integer,  _
                    ByVal dtpUTC As String,  _
                    ByVal udUTCOffset As String,  _
                    ByVal udCPADistance As String,  _
                    ByVal udCPATime As String,  _
                    ByVal udBearing As String,  _
                    ByVal cmbBearing As Integer,  _
                    ByVal udCourse As String,  _
                    ByVal cmbCourse As Integer,  _
                    ByVal udDistance As String,  _
                    ByVal udSpeed As String,  _
                    ByVal optRA As Boolean,  _
                    ByVal optII As Boolean,  _
                    ByVal optP As Boolean,  _
                    ByVal strP As String,  _
                    ByVal chkTLL As Boolean,  _
                    ByVal chkTTM As Boolean,  _
                    ByVal tbInterval As String,  _
                    ByVal cmbSelectedPort As Integer,  _
                    ByVal chkCheckSum As Boolean) As dtRadarRow
            Dim rowdtRadarRow As dtRadarRow = CType(Me.NewRow,dtRadarRow)
            Dim columnValuesArray() As Object = New Object() {ID, tbTag, udTargetNumber, tbName, chkReferenceTarget, DegreesInputBox1, DegreesInputBox2, cmbStatus, cmbType, dtpUTC, udUTCOffset, udCPADistance, udCPATime, udBearing, cmbBearing, udCourse, cmbCourse, udDistance, udSpeed, optRA, optII, optP, strP, chkTLL, chkTTM, tbInterval, cmbSelectedPort, chkCheckSum}
            rowdtRadarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRadarRow)
            Return rowdtRadarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRadarDataTable = CType(MyBase.Clone,dtRadarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRadarDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columntbTag = MyBase.Columns("tbTag")
            Me.columnudTargetNumber = MyBase.Columns("udTargetNumber")
            Me.columntbName = MyBase.Columns("tbName")
            Me.columnchkReferenceTarget = MyBase.Columns("chkReferenceTarget")
            Me.columnDegreesInputBox1 = MyBase.Columns("DegreesInputBox1")
            Me.columnDegreesInputBox2 = MyBase.Columns("DegreesInputBox2")
            Me.columncmbStatus = MyBase.Columns("cmbStatus")
            Me.columncmbType = MyBase.Columns("cmbType")
            Me.columndtpUTC = MyBase.Columns("dtpUTC")
            Me.columnudUTCOffset = MyBase.Columns("udUTCOffset")
            Me.columnudCPADistance = MyBase.Columns("udCPADistance")
            Me.columnudCPATime = MyBase.Columns("udCPATime")
            Me.columnudBearing = MyBase.Columns("udBearing")
            Me.columncmbBearing = MyBase.Columns("cmbBearing")
            Me.columnudCourse = MyBase.Columns("udCourse")
            Me.columncmbCourse = MyBase.Columns("cmbCourse")
            Me.columnudDistance = MyBase.Columns("udDistance")
            Me.columnudSpeed = MyBase.Columns("udSpeed")
            Me.columnoptRA = MyBase.Columns("optRA")
            Me.columnoptII = MyBase.Columns("optII")
            Me.columnoptP = MyBase.Columns("optP")
            Me.columnstrP = MyBase.Columns("strP")
            Me.columnchkTLL = MyBase.Columns("chkTLL")
            Me.columnchkTTM = MyBase.Columns("chkTTM")
            Me.columntbInterval = MyBase.Columns("tbInterval")
            Me.columncmbSelectedPort = MyBase.Columns("cmbSelectedPort")
            Me.columnchkCheckSum = MyBase.Columns("chkCheckSum")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbTag = New Global.System.Data.DataColumn("tbTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbTag)
            Me.columnudTargetNumber = New Global.System.Data.DataColumn("udTargetNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudTargetNumber)
            Me.columntbName = New Global.System.Data.DataColumn("tbName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbName)
            Me.columnchkReferenceTarget = New Global.System.Data.DataColumn("chkReferenceTarget", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkReferenceTarget)
            Me.columnDegreesInputBox1 = New Global.System.Data.DataColumn("DegreesInputBox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreesInputBox1)
            Me.columnDegreesInputBox2 = New Global.System.Data.DataColumn("DegreesInputBox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreesInputBox2)
            Me.columncmbStatus = New Global.System.Data.DataColumn("cmbStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbStatus)
            Me.columncmbType = New Global.System.Data.DataColumn("cmbType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbType)
            Me.columndtpUTC = New Global.System.Data.DataColumn("dtpUTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtpUTC)
            Me.columnudUTCOffset = New Global.System.Data.DataColumn("udUTCOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudUTCOffset)
            Me.columnudCPADistance = New Global.System.Data.DataColumn("udCPADistance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCPADistance)
            Me.columnudCPATime = New Global.System.Data.DataColumn("udCPATime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCPATime)
            Me.columnudBearing = New Global.System.Data.DataColumn("udBearing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudBearing)
            Me.columncmbBearing = New Global.System.Data.DataColumn("cmbBearing", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbBearing)
            Me.columnudCourse = New Global.System.Data.DataColumn("udCourse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCourse)
            Me.columncmbCourse = New Global.System.Data.DataColumn("cmbCourse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbCourse)
            Me.columnudDistance = New Global.System.Data.DataColumn("udDistance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudDistance)
            Me.columnudSpeed = New Global.System.Data.DataColumn("udSpeed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudSpeed)
            Me.columnoptRA = New Global.System.Data.DataColumn("optRA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptRA)
            Me.columnoptII = New Global.System.Data.DataColumn("optII", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptII)
            Me.columnoptP = New Global.System.Data.DataColumn("optP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptP)
            Me.columnstrP = New Global.System.Data.DataColumn("strP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstrP)
            Me.columnchkTLL = New Global.System.Data.DataColumn("chkTLL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkTLL)
            Me.columnchkTTM = New Global.System.Data.DataColumn("chkTTM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkTTM)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columncmbSelectedPort = New Global.System.Data.DataColumn("cmbSelectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbSelectedPort)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
        End Sub
        
    End Class
    
End Class
