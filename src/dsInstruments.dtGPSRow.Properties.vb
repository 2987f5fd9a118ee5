' Typed row for the dtGPS table of the dsInstruments data set, giving each column a strongly typed
' property. On construction the row caches its owning table as dtGPSDataTable, and every getter
' and setter then indexes the row through that table's column objects. Most text columns first ask
' their IsXNull check and return Nothing for a null cell; ID and every Boolean or Integer column
' cast directly and turn the resulting InvalidCastException into a StrongTypingException. Setters
' write straight through the DataRow indexer, so any conversion and constraint checks are those of
' the underlying DataColumn.
Partial Public Class dsInstruments
    Inherits System.Data.DataSet
    
#Region "Typed DataTable(s)"
#Region "Typed DataRow(s)"
    Partial Public Class dtGPSRow
        Inherits System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor and read by every
        ''' property to reach its column object, so property access needs no cast or lookup by name.
        ''' </summary>
        Private tabledtGPS As dtGPSDataTable

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this member and every property below,
        ''' treating them as non-user code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The DataRowBuilder carries the table and record the new row belongs to; the base
            ' constructor binds the row to them, which is why Me.Table is already usable on the
            ' next line.
            MyBase.New(rb)
            ' The cast fails with InvalidCastException if the builder's table is not a
            ' dtGPSDataTable, so rows of this class can only belong to that table.
            Me.tabledtGPS = CType(Me.Table,dtGPSDataTable)
        End Sub

        
        ''' <summary>
        ''' Each property of this row reads or writes one column of tabledtGPS. ID is a String but has
        ''' no null check, unlike the other text columns, so reading a DBNull ID throws instead of
        ''' returning Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    ' A null ID cell cannot be converted to String, so the cast raises
                    ' InvalidCastException, which is caught just below.
                    Return CType(Me(Me.tabledtGPS.IDColumn),String)
                Catch e As System.InvalidCastException
                    ' The German message names the ID column and says its value is DBNull; the
                    ' original cast error stays available as the InnerException.
                    Throw New System.Data.StrongTypingException("Der Wert für die ""ID""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the DataRow indexer, so the row's current version changes and the
                ' value must suit the column's DataType.
                Me(Me.tabledtGPS.IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DegreesInputBox1() As String
            Get
                ' The null check runs before the cast, so a DBNull cell yields Nothing instead of
                ' an exception; for example, a row whose DegreesInputBox1 was never set reads back
                ' as Nothing, while a cell holding "12" returns "12".
                If Me.IsDegreesInputBox1Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DegreesInputBox1Column),String)
                End If
            End Get
            Set
                ' Like every other setter here, it does not test the value first; the DataColumn
                ' decides whether the value is accepted.
                Me(Me.tabledtGPS.DegreesInputBox1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DegreesInputBox2() As String
            Get
                If Me.IsDegreesInputBox2Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DegreesInputBox2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DegreesInputBox2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbCourse() As String
            Get
                ' Same guarded pattern as DegreesInputBox1: callers must treat Nothing as "no
                ' value stored", and it cannot be told apart from a Nothing returned for any other
                ' reason.
                If Me.IstbCourseNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbCourseColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbCourseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbVelocity() As String
            Get
                ' Velocity is held as a String, so callers parsing it into a number must handle
                ' both Nothing and text that is not numeric.
                If Me.IstbVelocityNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbVelocityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbVelocityColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbAltitude() As String
            Get
                If Me.IstbAltitudeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbAltitudeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbAltitudeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimePicker2() As String
            Get
                ' DateTimePicker2 and DateTimePicker1 are String properties as well, so any date
                ' parsing is left to the caller.
                If Me.IsDateTimePicker2Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DateTimePicker2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DateTimePicker2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTimePicker1() As String
            Get
                If Me.IsDateTimePicker1Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.DateTimePicker1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.DateTimePicker1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udUTCOffset() As String
            Get
                ' udUTCOffset is also text here; turning it into a number is the caller's job.
                If Me.IsudUTCOffsetNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.udUTCOffsetColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.udUTCOffsetColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbMagVar() As String
            Get
                If Me.IstbMagVarNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbMagVarColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbMagVarColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lblEW() As String
            Get
                ' lblEW follows the same guarded read as the other text columns.
                If Me.IslblEWNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.lblEWColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.lblEWColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbPDOP() As String
            Get
                ' tbPDOP, tbHDOP and tbVDOP all use the same guarded pattern, each reading only
                ' its own column.
                If Me.IstbPDOPNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbPDOPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbPDOPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbHDOP() As String
            Get
                If Me.IstbHDOPNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbHDOPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbHDOPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbVDOP() As String
            Get
                If Me.IstbVDOPNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbVDOPColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbVDOPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbHeight() As String
            Get
                ' Reads tbHeight, a column distinct from tbAltitude above; the two are never
                ' combined here.
                If Me.IstbHeightNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbHeightColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbHeightColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbSats() As String
            Get
                ' tbSats is stored as a String even though a count is numeric; a null cell returns
                ' Nothing.
                If Me.IstbSatsNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbSatsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbSatsColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optFix0() As Boolean
            Get
                ' Unlike the guarded text properties, a Boolean cannot hold Nothing, so a DBNull
                ' cell makes the cast fail. For example, if the optFix0 cell holds DBNull, reading
                ' it throws a StrongTypingException instead of returning False.
                Try 
                    Return CType(Me(Me.tabledtGPS.optFix0Column),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für die ""optFix0""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Boolean boxes it into the row; there is no way to write DBNull back
                ' through this property.
                Me(Me.tabledtGPS.optFix0Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optFix1() As Boolean
            Get
                Try 
                    ' Same unguarded Boolean read as optFix0; the column name in the message is
                    ' the only difference.
                    Return CType(Me(Me.tabledtGPS.optFix1Column),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für die ""optFix1""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.optFix1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optFix2() As String
            Get
                ' optFix2 is a guarded String, unlike optFix0 and optFix1, which are Booleans; a
                ' null optFix2 returns Nothing while a null optFix0 throws.
                If Me.IsoptFix2Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.optFix2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.optFix2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbNormal() As Boolean
            Get
                ' rbNormal, rbAuto and rbNavigate are separate Boolean columns; nothing here keeps
                ' them mutually exclusive, so any combination of values can be stored.
                Try 
                    Return CType(Me(Me.tabledtGPS.rbNormalColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für die ""rbNormal""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.rbNormalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbAuto() As Boolean
            Get
                Try 
                    ' Reading rbAuto while its cell holds DBNull raises a StrongTypingException
                    ' that carries the cast error.
                    Return CType(Me(Me.tabledtGPS.rbAutoColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für die ""rbAuto""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.rbAutoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rbNavigate() As Boolean
            Get
                Try 
                    ' As with the other Boolean columns, callers wanting to avoid the exception
                    ' must make sure the cell holds a value before reading.
                    Return CType(Me(Me.tabledtGPS.rbNavigateColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für die ""rbNavigate""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.rbNavigateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkGPS() As String
            Get
                ' chkGPS and chkWAAS are guarded String columns, whereas chkGLL, chkRMC, chkVTG
                ' and chkZDA further down are Booleans that throw on DBNull.
                If Me.IschkGPSNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.chkGPSColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.chkGPSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkWAAS() As String
            Get
                If Me.IschkWAASNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.chkWAASColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.chkWAASColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbBearing() As String
            Get
                ' tbBearing, tbDist, tbXTE and tbSteer each read their own text column with the
                ' same null guard.
                If Me.IstbBearingNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbBearingColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbBearingColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDist() As String
            Get
                If Me.IstbDistNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbDistColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbDistColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbXTE() As String
            Get
                If Me.IstbXTENull Then
                    Return Nothing
                Else
                    ' Returns the stored text unchanged; no unit or format is applied on read.
                    Return CType(Me(Me.tabledtGPS.tbXTEColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbXTEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbSteer() As String
            Get
                If Me.IstbSteerNull Then
                    Return Nothing
                Else
                    ' The same guarded read, for the tbSteer column.
                    Return CType(Me(Me.tabledtGPS.tbSteerColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbSteerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbselectedPort() As Integer
            Get
                Try 
                    ' Integer cast with no null guard: a cell holding 3 returns 3, while a DBNull
                    ' cell throws a StrongTypingException, because DBNull cannot be cast to
                    ' Integer.
                    Return CType(Me(Me.tabledtGPS.cmbselectedPortColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für die ""cmbselectedPort""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer value is boxed and stored; as with the other value-type properties,
                ' there is no way to write DBNull through it.
                Me(Me.tabledtGPS.cmbselectedPortColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                ' tbInterval is text, so an interval written as "5" comes back as the string "5",
                ' and a null cell comes back as Nothing.
                If Me.IstbIntervalNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtGPS.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtGPS.tbIntervalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkGLL() As Boolean
            Get
                Try 
                    ' chkGLL through chkZDA share the unguarded Boolean pattern: a stored True or
                    ' False is returned, and DBNull becomes a StrongTypingException.
                    Return CType(Me(Me.tabledtGPS.chkGLLColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für die ""chkGLL""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkGLLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkRMC() As Boolean
            Get
                Try 
                    ' Reading chkRMC fails in the same way as chkGLL when its cell holds DBNull.
                    Return CType(Me(Me.tabledtGPS.chkRMCColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für die ""chkRMC""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkRMCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkVTG() As Boolean
            Get
                Try 
                    ' chkVTG has the same contract: it returns the stored Boolean or throws on
                    ' DBNull.
                    Return CType(Me(Me.tabledtGPS.chkVTGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für die ""chkVTG""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkVTGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkZDA() As Boolean
            Get
                Try 
                    ' This is the last Boolean read. Its message names chkZDA, so a caught
                    ' exception shows which column held DBNull.
                    Return CType(Me(Me.tabledtGPS.chkZDAColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für die ""chkZDA""-Spalte ist DBNull.", e)
                End Try
            End Get
            Set
                ' Writing True or False fills the cell, after which reading chkZDA no longer
                ' throws for that row.
                Me(Me.tabledtGPS.chkZDAColumn) = value
            End Set
        End Property
        
    End Class
#End Region
    
#End Region
    
End Class
