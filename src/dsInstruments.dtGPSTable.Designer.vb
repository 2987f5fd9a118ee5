Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtGPSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDegreesInputBox1 As Global.System.Data.DataColumn
        
        Private columnDegreesInputBox2 As Global.System.Data.DataColumn
        
        Private columntbCourse As Global.System.Data.DataColumn
        
        Private columntbVelocity As Global.System.Data.DataColumn
        
        Private columntbAltitude As Global.System.Data.DataColumn
        
        Private columnDateTimePicker2 As Global.System.Data.DataColumn
        
        Private columnDateTimePicker1 As Global.System.Data.DataColumn
        
        Private columnudUTCOffset As Global.System.Data.DataColumn
        
        Private columntbMagVar As Global.System.Data.DataColumn
        
        Private columnlblEW As Global.System.Data.DataColumn
        
        Private columntbPDOP As Global.System.Data.DataColumn
        
        Private columntbHDOP As Global.System.Data.DataColumn
        
        Private columntbVDOP As Global.System.Data.DataColumn
        
        Private columntbHeight As Global.System.Data.DataColumn
        
        Private columntbSats As Global.System.Data.DataColumn
        
        Private columnoptFix0 As Global.System.Data.DataColumn
        
        Private columnoptFix1 As Global.System.Data.DataColumn
        
        Private columnoptFix2 As Global.System.Data.DataColumn
        
        Private columnrbNormal As Global.System.Data.DataColumn
        
        Private columnrbAuto As Global.System.Data.DataColumn
        
        Private columnrbNavigate As Global.System.Data.DataColumn
        
        Private columnchkGPS As Global.System.Data.DataColumn
        
        Private columnchkWAAS As Global.System.Data.DataColumn
        
        Private columntbBearing As Global.System.Data.DataColumn
        
        Private columntbDist As Global.System.Data.DataColumn
        
        Private columntbXTE As Global.System.Data.DataColumn
        
        Private columntbSteer As Global.System.Data.DataColumn
        
        Private columncmbselectedPort As Global.System.Data.DataColumn
        
        Private columntbInterval As Global.System.Data.DataColumn
        
        Private columnchkGLL As Global.System.Data.DataColumn
        
        Private columnchkRMC As Global.System.Data.DataColumn
        
        Private columnchkVTG As Global.System.Data.DataColumn
        
        Private columnchkZDA As Global.System.Data.DataColumn
        
        Private columnchkGGA As Global.System.Data.DataColumn
        
        Private columnchkGSA As Global.System.Data.DataColumn
        
        Private columnchkXTE As Global.System.Data.DataColumn
        
        Private columnchkRMB As Global.System.Data.DataColumn
        
        Private columnchkDTM As Global.System.Data.DataColumn
        
        Private columnchkCheckSum As Global.System.Data.DataColumn
        
        Private columncmbGLLmode As Global.System.Data.DataColumn
        
        Private columncmbRMCmode As Global.System.Data.DataColumn
        
        Private columncmbVTGmode As Global.System.Data.DataColumn
        
        Private columncmbGGAmode As Global.System.Data.DataColumn
        
        Private columncmbXTEmode As Global.System.Data.DataColumn
        
        Private columncmbRMBmode As Global.System.Data.DataColumn
        
        Private columncmbStatus As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnudPosUpdate As Global.System.Data.DataColumn
        
        Private columnWPLFilePath As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtGPS"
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
        Public ReadOnly Property tbCourseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbCourse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbVelocityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbVelocity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbAltitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbAltitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimePicker2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimePicker2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimePicker1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimePicker1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udUTCOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudUTCOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbMagVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbMagVar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lblEWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlblEW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbPDOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbPDOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbHDOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbHDOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbVDOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbVDOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbSatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSats
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optFix0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFix0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optFix1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFix1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property optFix2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptFix2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbNormalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbNormal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbAutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbAuto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rbNavigateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrbNavigate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkGPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkWAASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkWAAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbBearingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbBearing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbXTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbXTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbSteerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSteer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbselectedPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbselectedPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbInterval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkGLLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGLL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkRMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkRMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkVTGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkVTG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkZDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkZDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkGGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGGA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkGSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkGSA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkXTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkXTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkRMBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkRMB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkDTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkDTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chkCheckSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchkCheckSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbGLLmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGLLmode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbRMCmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbRMCmode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbVTGmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbVTGmode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbGGAmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbGGAmode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbXTEmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbXTEmode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbRMBmodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbRMBmode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmbStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmbStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property udPosUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnudPosUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WPLFilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWPLFilePath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtGPSRow
            Get
                Return CType(Me.Rows(index),dtGPSRow)
            End Get
        End Property
        
        Public Event dtGPSRowChanging As dtGPSRowChangeEventHandler
        
        Public Event dtGPSRowChanged As dtGPSRowChangeEventHandler
        
        Public Event dtGPSRowDeleting As dtGPSRowChangeEventHandler
        
        Public Event dtGPSRowDeleted As dtGPSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtGPSRow(ByVal row As dtGPSRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDegreesInputBox1 = New Global.System.Data.DataColumn("DegreesInputBox1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreesInputBox1)
            Me.columnDegreesInputBox2 = New Global.System.Data.DataColumn("DegreesInputBox2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreesInputBox2)
            Me.columntbCourse = New Global.System.Data.DataColumn("tbCourse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbCourse)
            Me.columntbVelocity = New Global.System.Data.DataColumn("tbVelocity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbVelocity)
            Me.columntbAltitude = New Global.System.Data.DataColumn("tbAltitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbAltitude)
            Me.columnDateTimePicker2 = New Global.System.Data.DataColumn("DateTimePicker2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimePicker2)
            Me.columnDateTimePicker1 = New Global.System.Data.DataColumn("DateTimePicker1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimePicker1)
            Me.columnudUTCOffset = New Global.System.Data.DataColumn("udUTCOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudUTCOffset)
            Me.columntbMagVar = New Global.System.Data.DataColumn("tbMagVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbMagVar)
            Me.columnlblEW = New Global.System.Data.DataColumn("lblEW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlblEW)
            Me.columntbPDOP = New Global.System.Data.DataColumn("tbPDOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbPDOP)
            Me.columntbHDOP = New Global.System.Data.DataColumn("tbHDOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbHDOP)
            Me.columntbVDOP = New Global.System.Data.DataColumn("tbVDOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbVDOP)
            Me.columntbHeight = New Global.System.Data.DataColumn("tbHeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbHeight)
            Me.columntbSats = New Global.System.Data.DataColumn("tbSats", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSats)
            Me.columnoptFix0 = New Global.System.Data.DataColumn("optFix0", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFix0)
            Me.columnoptFix1 = New Global.System.Data.DataColumn("optFix1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFix1)
            Me.columnoptFix2 = New Global.System.Data.DataColumn("optFix2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFix2)
            Me.columnrbNormal = New Global.System.Data.DataColumn("rbNormal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbNormal)
            Me.columnrbAuto = New Global.System.Data.DataColumn("rbAuto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbAuto)
            Me.columnrbNavigate = New Global.System.Data.DataColumn("rbNavigate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbNavigate)
            Me.columnchkGPS = New Global.System.Data.DataColumn("chkGPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGPS)
            Me.columnchkWAAS = New Global.System.Data.DataColumn("chkWAAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkWAAS)
            Me.columntbBearing = New Global.System.Data.DataColumn("tbBearing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbBearing)
            Me.columntbDist = New Global.System.Data.DataColumn("tbDist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDist)
            Me.columntbXTE = New Global.System.Data.DataColumn("tbXTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbXTE)
            Me.columntbSteer = New Global.System.Data.DataColumn("tbSteer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSteer)
            Me.columncmbselectedPort = New Global.System.Data.DataColumn("cmbselectedPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbselectedPort)
            Me.columntbInterval = New Global.System.Data.DataColumn("tbInterval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInterval)
            Me.columnchkGLL = New Global.System.Data.DataColumn("chkGLL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGLL)
            Me.columnchkRMC = New Global.System.Data.DataColumn("chkRMC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkRMC)
            Me.columnchkVTG = New Global.System.Data.DataColumn("chkVTG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkVTG)
            Me.columnchkZDA = New Global.System.Data.DataColumn("chkZDA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkZDA)
            Me.columnchkGGA = New Global.System.Data.DataColumn("chkGGA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGGA)
            Me.columnchkGSA = New Global.System.Data.DataColumn("chkGSA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkGSA)
            Me.columnchkXTE = New Global.System.Data.DataColumn("chkXTE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkXTE)
            Me.columnchkRMB = New Global.System.Data.DataColumn("chkRMB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkRMB)
            Me.columnchkDTM = New Global.System.Data.DataColumn("chkDTM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkDTM)
            Me.columnchkCheckSum = New Global.System.Data.DataColumn("chkCheckSum", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkCheckSum)
            Me.columncmbGLLmode = New Global.System.Data.DataColumn("cmbGLLmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGLLmode)
            Me.columncmbRMCmode = New Global.System.Data.DataColumn("cmbRMCmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbRMCmode)
            Me.columncmbVTGmode = New Global.System.Data.DataColumn("cmbVTGmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbVTGmode)
            Me.columncmbGGAmode = New Global.System.Data.DataColumn("cmbGGAmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbGGAmode)
            Me.columncmbXTEmode = New Global.System.Data.DataColumn("cmbXTEmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbXTEmode)
            Me.columncmbRMBmode = New Global.System.Data.DataColumn("cmbRMBmode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbRMBmode)
            Me.columncmbStatus = New Global.System.Data.DataColumn("cmbStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbStatus)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnudPosUpdate = New Global.System.Data.DataColumn("udPosUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudPosUpdate)
            Me.columnWPLFilePath = New Global.System.Data.DataColumn("WPLFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWPLFilePath)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtGPSRow() As dtGPSRow
            Return CType(Me.NewRow,dtGPSRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtGPSRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtGPSRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtGPSRowChanged(Me, New dtGPSRowChangeEvent(CType(e.Row,dtGPSRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtGPSRowChanging(Me, New dtGPSRowChangeEvent(CType(e.Row,dtGPSRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtGPSRowDeleted(Me, New dtGPSRowChangeEvent(CType(e.Row,dtGPSRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtGPSRowDeleting(Me, New dtGPSRowChangeEvent(CType(e.Row,dtGPSRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtGPSRow(ByVal row As dtGPSRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
