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
        
    End Class
    
End Class
