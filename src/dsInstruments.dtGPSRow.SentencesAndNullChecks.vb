' Typed access to one row of the dsInstruments DtGPS table. Property getters cast the raw cell
' value and turn a failed cast into a StrongTypingException that names the column, except
' udPosUpdate and WPLFilePath, which test for DBNull first and return an empty string. Setters
' write straight through the row indexer. The Is…Null and Set…Null pairs let callers test for or
' store DBNull without casting. Every member finds its column through the DataColumn objects held
' by tabledtGPS, so a row can only be used this way while that table reference is valid.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtGPSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Each property reads and writes one DtGPS column through the row indexer, using the
        ''' column objects held by tabledtGPS rather than column names. DebuggerNonUserCode makes
        ''' the debugger step over these accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkGGA() As Boolean
            Get
                ' The cast runs inside Try so that a stored DBNull fails loudly with the column's
                ' name instead of silently reading as False; callers that may meet an empty cell
                ' should test the column for DBNull through the row before reading this property.
                Try 
                    ' The indexer takes the DataColumn object, not a name string, so the lookup
                    ' does not depend on the column name. CType converts the boxed cell to Boolean
                    ' through the VB runtime conversion rules.
                    Return CType(Me(Me.tabledtGPS.chkGGAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. The
                    ' message always blames DBNull, even when the cast failed for another reason.
                    Throw New Global.System.Data.StrongTypingException("The value for column chkGGA in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, so the table's column-changing
                ' events and any column constraints apply. The new value becomes the row's
                ' proposed or current version, depending on whether an edit is in progress.
                Me(Me.tabledtGPS.chkGGAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The chkGSA, chkXTE, chkRMB, chkDTM and chkCheckSum properties repeat the chkGGA pattern
        ''' exactly, each bound to its own column, so a change to the error handling must be made in
        ''' every copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkGSA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkGSAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkGSA in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkGSAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same DBNull-to-StrongTypingException contract as chkGGA applies here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkXTE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkXTEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkXTE in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkXTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkRMB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkRMBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkRMB in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkRMBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDTM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkDTMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkDTM in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkDTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' chkCheckSum follows the identical pattern; reading it on a row where the flag was never
        ''' set raises StrongTypingException rather than returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.chkCheckSumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column chkCheckSum in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.chkCheckSumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cmb…mode and cmbStatus properties hold Integer values instead of Boolean but
        ''' otherwise follow the same rule: a cast failure becomes StrongTypingException. No range
        ''' check is made, so any Integer can be stored and read back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbGLLmode() As Integer
            Get
                Try 
                    ' CType to Integer goes through the VB conversion rules, so a cell that holds
                    ' DBNull cannot become 0 here. It throws instead, and the catch below
                    ' translates the exception.
                    Return CType(Me(Me.tabledtGPS.cmbGLLmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbGLLmode in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbGLLmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbRMCmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbRMCmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbRMCmode in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbRMCmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbVTGmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbVTGmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbVTGmode in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbVTGmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbGGAmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbGGAmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbGGAmode in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbGGAmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbXTEmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbXTEmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbXTEmode in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbXTEmodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbRMBmode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbRMBmodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbRMBmode in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbRMBmodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' cmbStatus uses the same Integer pattern as the mode properties above it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtGPS.cmbStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cmbStatus in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.cmbStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike udPosUpdate and WPLFilePath below, Description has no empty-string fallback. Any
        ''' InvalidCastException from the cast reaches the caller as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    ' For a String column the cast usually just unboxes the stored string, so the
                    ' catch matters only when the cell does not hold a String.
                    Return CType(Me(Me.tabledtGPS.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Description in table DtGPS is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtGPS.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property udPosUpdate() As String
            Get
                ' The null test comes before the cast, so this getter never throws for a missing
                ' value. For example, a row whose udPosUpdate cell is DBNull reads as "", not an
                ' exception.
                If Me.IsudPosUpdateNull Then
                    ' A stored empty string and a DBNull cell both read as "" here. Use
                    ' IsudPosUpdateNull to tell them apart.
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtGPS.udPosUpdateColumn),String)
                End If
            End Get
            Set
                ' The setter has no matching fallback, so writing "" stores an empty string rather
                ' than DBNull. After that, IsudPosUpdateNull returns False even though the getter
                ' reads the same "" as before.
                Me(Me.tabledtGPS.udPosUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WPLFilePath() As String
            Get
                ' WPLFilePath mirrors udPosUpdate: DBNull reads as String.Empty, so callers that
                ' need a real path must check for an empty result before using it.
                If Me.IsWPLFilePathNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtGPS.WPLFilePathColumn),String)
                End If
            End Get
            Set
                ' Assigning a value here clears the null state, so IsWPLFilePathNull turns False
                ' from this write on.
                Me(Me.tabledtGPS.WPLFilePathColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is…Null / Set…Null pair works as a unit. Set…Null stores DBNull, and the matching
        ''' Is…Null then returns True until a real value is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            ' DataRow.IsNull checks the row's default version of the cell, so during an edit it
            ' reflects the proposed value rather than the last accepted one.
            Return Me.IsNull(Me.tabledtGPS.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            ' Writing DBNull.Value goes through the same indexer as a normal set. If the column
            ' disallows DBNull, the row rejects the write with an exception instead of storing it.
            Me(Me.tabledtGPS.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDegreesInputBox1Null() As Boolean
            ' A typed getter for this column that casts its value would throw
            ' StrongTypingException once this returns True, so test here first when the cell may
            ' be empty.
            Return Me.IsNull(Me.tabledtGPS.DegreesInputBox1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDegreesInputBox1Null()
            ' Storing DBNull is the only way shown to mark the degrees value as absent. Writing 0
            ' would leave IsDegreesInputBox1Null returning False.
            Me(Me.tabledtGPS.DegreesInputBox1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDegreesInputBox2Null() As Boolean
            Return Me.IsNull(Me.tabledtGPS.DegreesInputBox2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDegreesInputBox2Null()
            ' Same as the first degrees column: after this call, IsDegreesInputBox2Null returns
            ' True.
            Me(Me.tabledtGPS.DegreesInputBox2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbCourseNull() As Boolean
            ' Use this to guard a cast of tbCourse, because its value may be missing.
            Return Me.IsNull(Me.tabledtGPS.tbCourseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbCourseNull()
            ' The course cell becomes DBNull. Any getter for it that casts without first testing
            ' for DBNull would then throw.
            Me(Me.tabledtGPS.tbCourseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbVelocityNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbVelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbVelocityNull()
            ' After this call, IstbVelocityNull returns True until a new velocity is assigned.
            Me(Me.tabledtGPS.tbVelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbAltitudeNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbAltitudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbAltitudeNull()
            ' Clears the altitude cell to DBNull, the same way as the other Set…Null methods.
            Me(Me.tabledtGPS.tbAltitudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DateTimePicker2 is paired before DateTimePicker1 in this file, but the two columns are
        ''' independent, so the order of calls between them does not matter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTimePicker2Null() As Boolean
            Return Me.IsNull(Me.tabledtGPS.DateTimePicker2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimePicker2Null()
            Me(Me.tabledtGPS.DateTimePicker2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTimePicker1Null() As Boolean
            ' A True result means no date/time is stored; it never means a default date.
            Return Me.IsNull(Me.tabledtGPS.DateTimePicker1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimePicker1Null()
            Me(Me.tabledtGPS.DateTimePicker1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsudUTCOffsetNull() As Boolean
            ' Distinguishes an absent UTC offset from an offset of zero. A stored 0 makes this
            ' return False.
            Return Me.IsNull(Me.tabledtGPS.udUTCOffsetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetudUTCOffsetNull()
            ' After this call, IsudUTCOffsetNull returns True, so code that reads the offset
            ' should fall back to its own default rather than cast the cell.
            Me(Me.tabledtGPS.udUTCOffsetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbMagVarNull() As Boolean
            ' Lets callers tell an unset magnetic variation apart from a stored value of zero.
            Return Me.IsNull(Me.tabledtGPS.tbMagVarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbMagVarNull()
            Me(Me.tabledtGPS.tbMagVarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslblEWNull() As Boolean
            ' lblEW is tested for DBNull like any other column, by its DataColumn object.
            Return Me.IsNull(Me.tabledtGPS.lblEWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlblEWNull()
            Me(Me.tabledtGPS.lblEWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbPDOPNull() As Boolean
            ' The tbPDOP, tbHDOP and tbVDOP pairs are independent, so any one of them can be
            ' DBNull while the others hold values.
            Return Me.IsNull(Me.tabledtGPS.tbPDOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbPDOPNull()
            Me(Me.tabledtGPS.tbPDOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbHDOPNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbHDOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbHDOPNull()
            ' Clears only the HDOP cell; PDOP and VDOP keep their values.
            Me(Me.tabledtGPS.tbHDOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbVDOPNull() As Boolean
            Return Me.IsNull(Me.tabledtGPS.tbVDOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbVDOPNull()
            Me(Me.tabledtGPS.tbVDOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbHeightNull() As Boolean
            ' Same contract as the other pairs: True only while the height cell holds DBNull.
            Return Me.IsNull(Me.tabledtGPS.tbHeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbHeightNull()
            Me(Me.tabledtGPS.tbHeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbSatsNull() As Boolean
            ' A satellite count of 0 is a stored value and returns False here. Only DBNull returns
            ' True.
            Return Me.IsNull(Me.tabledtGPS.tbSatsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbSatsNull()
            ' After this call, IstbSatsNull reports True, which separates "unknown" from a count
            ' of 0.
            Me(Me.tabledtGPS.tbSatsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptFix0Null() As Boolean
            ' The optFix columns are tested separately, so a True here says nothing about optFix1.
            Return Me.IsNull(Me.tabledtGPS.optFix0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoptFix0Null()
            ' Stores DBNull in optFix0 only; the other optFix column is left unchanged.
            Me(Me.tabledtGPS.optFix0Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests optFix1 through tabledtGPS's column object, in the same way as optFix0 above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoptFix1Null() As Boolean
            Return Me.IsNull(Me.tabledtGPS.optFix1Column)
        End Function
        
    End Class
    
End Class
