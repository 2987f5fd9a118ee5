' Wraps one row of the radar table in typed properties, each reading or writing a single cell of
' the dtRadarDataTable that the constructor caches from the row's own Table. Reads follow three
' patterns. The ten properties from ID to dtpUTC test the cell for DBNull first and return
' Nothing. strP returns an empty string. The rest convert directly and turn any failed conversion,
' a DBNull cell included, into a StrongTypingException. The IsXNull and SetXNull pairs at the end
' are how callers detect and write DBNull, which the Boolean and Integer setters cannot express.
Option Strict Off
Option Explicit On
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRadarRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Holds the owning table typed as dtRadarDataTable, so every accessor can reach its named
        ''' column objects without casting Me.Table again. It is set once in the constructor and
        ''' never changed.
        ''' </summary>
        Private tabledtRadar As dtRadarDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the row's table is not a dtRadarDataTable this cast throws InvalidCastException.
            ' In that case no row is created rather than a row whose accessors would fail later.
            Me.tabledtRadar = CType(Me.Table,dtRadarDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsIDNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.IDColumn),String)
                End If
            End Get
            Set
                ' Assigning through the indexer runs the table's column-change events and checks.
                ' A value the column cannot convert to its DataType raises an ArgumentException
                ' here, not on a later read. To store DBNull, use SetIDNull.
                Me(Me.tabledtRadar.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IstbTagNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udTargetNumber() As String
            Get
                If Me.IsudTargetNumberNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.udTargetNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.udTargetNumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbName() As String
            Get
                If Me.IstbNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.tbNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.tbNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkReferenceTarget() As Boolean
            Get
                If Me.IschkReferenceTargetNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.chkReferenceTargetColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.chkReferenceTargetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DegreesInputBox1() As String
            Get
                If Me.IsDegreesInputBox1Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.DegreesInputBox1Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.DegreesInputBox1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DegreesInputBox2() As String
            Get
                If Me.IsDegreesInputBox2Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.DegreesInputBox2Column),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.DegreesInputBox2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbStatus() As Integer
            Get
                If Me.IscmbStatusNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.cmbStatusColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.cmbStatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbType() As Integer
            Get
                If Me.IscmbTypeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.cmbTypeColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.cmbTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtpUTC() As String
            Get
                If Me.IsdtpUTCNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtRadar.dtpUTCColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtRadar.dtpUTCColumn) = value
            End Set
        End Property

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udUTCOffset() As String
            Get
                Try 
                    ' CType on an Object cell uses the Visual Basic runtime conversions. A
                    ' convertible value of another type is converted, while DBNull or an
                    ' unconvertible value raises InvalidCastException.
                    Return CType(Me(Me.tabledtRadar.udUTCOffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure with the original exception as InnerException.
                    ' Callers then catch a single data-layer exception type whatever the
                    ' underlying conversion error was.
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.udUTCOffset befindet sich außerhalb des g"& _ 
                            "ültigen Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udUTCOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udCPADistance() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udCPADistanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.udCPADistance befindet sich außerhalb des g"& _ 
                            "ültigen Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udCPADistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udCPATime() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udCPATimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.udCPATime befindet sich außerhalb des gülti"& _ 
                            "gen Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udCPATimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udBearing() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udBearingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.udBearing befindet sich außerhalb des gültigen"& _ 
                            " Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udBearingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbBearing() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.cmbBearingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.cmbBearing befindet sich außerhalb des gültig"& _ 
                            "en Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.cmbBearingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udCourse() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udCourseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.udCourse befindet sich außerhalb des gültigen "& _ 
                            "Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udCourseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbCourse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.cmbCourseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.cmbCourse befindet sich außerhalb des g"& _ 
                            "ültigen Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.cmbCourseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udDistance() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udDistanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.udDistance befindet sich außerhalb des gülti"& _ 
                            "gen Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udDistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udSpeed() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.udSpeedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.udSpeed befindet sich außerhalb des gültigen"& _ 
                            " Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.udSpeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optRA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.optRAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.optRA befindet sich außerhalb des gültigen "& _ 
                            "Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.optRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optII() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.optIIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.optII befindet sich außerhalb des gültigen "& _ 
                            "Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.optIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property optP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.optPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.optP befindet sich außerhalb des gültigen B"& _ 
                            "ereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.optPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property strP() As String
            Get
                ' Unlike the other getters in this row, a null cell does not throw here. It reads
                ' back as an empty string, so a stored empty string and a null look the same to
                ' callers. Use IsstrPNull when the difference matters.
                If Me.IsstrPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtRadar.strPColumn),String)
                End If
            End Get
            Set
                ' The setter writes the same strP column that the getter reads, so strP
                ' and the strP null check always refer to one cell.
                Me(Me.tabledtRadar.strPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkTLL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.chkTLLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.chkTLL befindet sich außerhalb des gültigen B"& _ 
                            "ereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.chkTLLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkTTM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.chkTTMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.chkTTM befindet sich außerhalb des gültigen B"& _ 
                            "ereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.chkTTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.tbIntervalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.tbInterval befindet sich außerhalb des gülti"& _ 
                            "gen Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.tbIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.cmbSelectedPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.cmbSelectedPort befindet sich außerhalb des "& _ 
                            "gültigen Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.cmbSelectedPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRadar.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert in dtRadar.chkCheckSum befindet sich außerhalb des gülti"& _ 
                            "gen Bereichs.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRadar.chkCheckSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstrPNull() As Boolean
            ' Uses DataRow.IsNull with the cached column object, which is True only for DBNull. A
            ' stored empty string gives False, even though strP reads both as an empty string.
            Return Me.IsNull(Me.tabledtRadar.strPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstrPNull()
            ' Convert.DBNull is DBNull.Value. After this call IsstrPNull returns True and strP
            ' reads String.Empty.
            Me(Me.tabledtRadar.strPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            ' The ID getter consults this check, so it decides whether ID returns Nothing or the
            ' converted cell value.
            Return Me.IsNull(Me.tabledtRadar.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            ' After this call ID reads Nothing. Writing Nothing through the ID setter is not
            ' guaranteed to give the same result, so this method is the explicit way to clear the
            ' cell.
            Me(Me.tabledtRadar.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbTagNull() As Boolean
            Return Me.IsNull(Me.tabledtRadar.tbTagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbTagNull()
            Me(Me.tabledtRadar.tbTagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudTargetNumberNull() As Boolean
            Return Me.IsNull(Me.tabledtRadar.udTargetNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudTargetNumberNull()
            Me(Me.tabledtRadar.udTargetNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbNameNull() As Boolean
            Return Me.IsNull(Me.tabledtRadar.tbNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbNameNull()
            Me(Me.tabledtRadar.tbNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkReferenceTargetNull() As Boolean
            ' The only way to tell a null chkReferenceTarget from a stored False, since the getter
            ' returns False for both.
            Return Me.IsNull(Me.tabledtRadar.chkReferenceTargetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkReferenceTargetNull()
            ' After this call chkReferenceTarget reads False, yet the cell is DBNull, not False,
            ' as IschkReferenceTargetNull will report.
            Me(Me.tabledtRadar.chkReferenceTargetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDegreesInputBox1Null() As Boolean
            Return Me.IsNull(Me.tabledtRadar.DegreesInputBox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDegreesInputBox1Null()
            Me(Me.tabledtRadar.DegreesInputBox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDegreesInputBox2Null() As Boolean
            Return Me.IsNull(Me.tabledtRadar.DegreesInputBox2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDegreesInputBox2Null()
            Me(Me.tabledtRadar.DegreesInputBox2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbStatusNull() As Boolean
            ' Distinguishes a null cmbStatus from a stored 0, both of which the getter returns as
            ' 0.
            Return Me.IsNull(Me.tabledtRadar.cmbStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbStatusNull()
            ' The Integer setter cannot store DBNull, so this method is the way to clear
            ' cmbStatus. The getter then returns 0.
            Me(Me.tabledtRadar.cmbStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbTypeNull() As Boolean
            Return Me.IsNull(Me.tabledtRadar.cmbTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbTypeNull()
            Me(Me.tabledtRadar.cmbTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtpUTCNull() As Boolean
            Return Me.IsNull(Me.tabledtRadar.dtpUTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtpUTCNull()
            Me(Me.tabledtRadar.dtpUTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudUTCOffsetNull() As Boolean
            ' Call this before reading udUTCOffset, because that getter throws rather than
            ' returning Nothing when the cell is null.
            Return Me.IsNull(Me.tabledtRadar.udUTCOffsetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudUTCOffsetNull()
            ' After this call the next udUTCOffset read throws StrongTypingException until a value
            ' is assigned again.
            Me(Me.tabledtRadar.udUTCOffsetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudCPADistanceNull() As Boolean
            Return Me.IsNull(Me.tabledtRadar.udCPADistanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudCPADistanceNull()
            Me(Me.tabledtRadar.udCPADistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudCPATimeNull() As Boolean
            Return Me.IsNull(Me.tabledtRadar.udCPATimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudCPATimeNull()
            Me(Me.tabledtRadar.udCPATimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudBearingNull() As Boolean
            ' Guards udBearing reads, which throw StrongTypingException on DBNull.
            Return Me.IsNull(Me.tabledtRadar.udBearingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudBearingNull()
            Me(Me.tabledtRadar.udBearingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbBearingNull() As Boolean
            ' Guards cmbBearing reads. A True result means the getter would throw instead of
            ' returning 0.
            Return Me.IsNull(Me.tabledtRadar.cmbBearingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbBearingNull()
            ' Clears cmbBearing, which its Integer setter cannot do. Reading cmbBearing afterwards
            ' throws StrongTypingException.
            Me(Me.tabledtRadar.cmbBearingColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
