'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtTargetRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the cmbPositionAccuracy field of this row as an Integer. The row is
        ''' indexed by the DataColumn object held by the owning dtTarget table rather than by a
        ''' column name, so no name lookup happens on each access. DebuggerNonUserCode makes the
        ''' debugger step over this accessor by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbPositionAccuracy() As Integer
            Get
                ' Only InvalidCastException is translated below. Any other failure from the row
                ' indexer reaches the caller unchanged. For example, reading the current value of
                ' a deleted row raises DeletedRowInaccessibleException, which is not wrapped.
                Try 
                    ' The indexer returns Object and CType unboxes it, so a stored 3 comes back as
                    ' 3. DBNull.Value has no Integer conversion, so an empty cell throws
                    ' InvalidCastException here.
                    Return CType(Me(Me.tabledtTarget.cmbPositionAccuracyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is kept as the inner exception. A caller that
                    ' may meet an empty cell has to test the column with the row's IsNull before
                    ' reading, because this getter never returns a default.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmbPositionAccuracy' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer stores the value as the current version and raises the
                ' table's ColumnChanging and ColumnChanged events. For a row already in the table
                ' and not inside BeginEdit, an Unchanged row becomes Modified, so a later
                ' AcceptChanges or update sees the change.
                Me(Me.tabledtTarget.cmbPositionAccuracyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean accessor for the chkRAIM column, using the same read-through-column and
        ''' wrap-on-bad-cast pattern as the Integer property above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkRAIM() As Boolean
            Get
                Try 
                    ' A stored True returns True and a stored False returns False. An empty cell
                    ' cannot become either value, so it throws instead of reading as False.
                    Return CType(Me(Me.tabledtTarget.chkRAIMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkRAIM' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Boolean parameter can never carry DBNull, so this setter cannot put the field
                ' back into the empty state that makes the getter throw. Passing False stores
                ' False.
                Me(Me.tabledtTarget.chkRAIMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tbDim_A through tbDim_D are four independent columns. Nothing in these accessors relates
        ''' or checks them against each other, and they hold text, so any arithmetic on them needs
        ''' the caller to parse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDim_A() As String
            Get
                Try 
                    ' For a String property the cast does no parsing. Whatever text is stored
                    ' comes back unchanged, and only a DBNull cell fails the conversion.
                    Return CType(Me(Me.tabledtTarget.tbDim_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbDim_A' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter applies no length or format check of its own. Any limit on the text
                ' comes only from how the column itself is defined in the table.
                Me(Me.tabledtTarget.tbDim_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDim_B() As String
            Get
                Try 
                    ' Reads the stored text for tbDim_B. An empty cell throws below rather than
                    ' yielding Nothing.
                    Return CType(Me(Me.tabledtTarget.tbDim_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbDim_B' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing tbDim_B leaves tbDim_A, tbDim_C and tbDim_D untouched, because each is
                ' its own column.
                Me(Me.tabledtTarget.tbDim_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDim_C() As String
            Get
                Try 
                    ' Same text read as the other dimension properties; a caller comparing
                    ' dimensions must convert each value itself.
                    Return CType(Me(Me.tabledtTarget.tbDim_CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbDim_C' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDim_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDim_D() As String
            Get
                Try 
                    ' Reads tbDim_D. A cell that was never assigned since the row was created
                    ' throws here unless the column supplies a default value.
                    Return CType(Me(Me.tabledtTarget.tbDim_DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbDim_D' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDim_DColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text accessor for tbDestination. It follows the same get and set pattern, with nothing
        ''' trimmed or normalised on the way in or out.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDestination() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbDestination' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDestinationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dtpETA is typed String, so the getter returns the stored text as is and no date
        ''' conversion happens here. Parsing it into a date, and handling text that does not parse,
        ''' is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtpETA() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.dtpETAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtpETA' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any string is accepted, since no date format is checked before the value goes
                ' into the row.
                Me(Me.tabledtTarget.dtpETAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text accessor for tbDraught. As with the dimension fields, a numeric reading requires
        ''' the caller to parse it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbDraught() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbDraughtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbDraught' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbDraughtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' chkClassB_Unit, chkClassB_Display, chkClassB_DSC, chkClassB_Band and chkClassB_Msg22 are
        ''' five separate Boolean columns. Setting one does not change any of the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkClassB_Unit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkClassB_UnitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkClassB_Unit' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkClassB_UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkClassB_Display() As Boolean
            Get
                Try 
                    ' Unboxes the stored flag for chkClassB_Display; an empty cell lands in the
                    ' catch below.
                    Return CType(Me(Me.tabledtTarget.chkClassB_DisplayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkClassB_Display' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkClassB_DisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkClassB_DSC() As Boolean
            Get
                Try 
                    ' Reads the chkClassB_DSC flag. A row built without a value for this column
                    ' throws on first read unless the column has a default.
                    Return CType(Me(Me.tabledtTarget.chkClassB_DSCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkClassB_DSC' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkClassB_DSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkClassB_Band() As Boolean
            Get
                Try 
                    ' Reads the chkClassB_Band flag through the same cast-or-wrap path.
                    Return CType(Me(Me.tabledtTarget.chkClassB_BandColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkClassB_Band' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkClassB_BandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkClassB_Msg22() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkClassB_Msg22Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkClassB_Msg22' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the chkClassB_Msg22 flag and, like the other Boolean setters, cannot
                ' clear the field to DBNull.
                Me(Me.tabledtTarget.chkClassB_Msg22Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean accessor for chkAssignedMode, with the same read and write behaviour as the
        ''' other flag properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkAssignedMode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkAssignedModeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkAssignedMode' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkAssignedModeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean accessor for chkDTE; the setter fires the table's column-change events like
        ''' every other setter here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkDTE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.chkDTEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chkDTE' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.chkDTEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean CommStateSelFlag and the String CommState below are separate columns.
        ''' Writing one never updates the other, so a caller that keeps them consistent has to set
        ''' both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommStateSelFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.CommStateSelFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommStateSelFlag' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.CommStateSelFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommState() As String
            Get
                Try 
                    ' Returns the CommState text exactly as stored.
                    Return CType(Me(Me.tabledtTarget.CommStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommState' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.CommStateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text accessor for AIS_VersionIndicator; the value is kept as a string, not as a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AIS_VersionIndicator() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.AIS_VersionIndicatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AIS_VersionIndicator' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.AIS_VersionIndicatorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text accessor for Altitude_Sensor. The get and set pattern is unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Altitude_Sensor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.Altitude_SensorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Altitude_Sensor' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.Altitude_SensorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SAR_Flags is held as a single string. Any splitting into separate flags happens outside
        ''' this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SAR_Flags() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.SAR_FlagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAR_Flags' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.SAR_FlagsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Out_of_Position is typed String, so the getter returns text rather than a Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Out_of_Position() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.Out_of_PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out_of_Position' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.Out_of_PositionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text accessor for Virtual_Transmission, with the same DBNull-to-StrongTypingException
        ''' rule as every getter in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Virtual_Transmission() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.Virtual_TransmissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Virtual_Transmission' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.Virtual_TransmissionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Latitude and Longitude are stored and returned as text. A stored "12.5" comes back as
        ''' the string "12.5", not the number 12.5, so any distance or range calculation must parse
        ''' both values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Latitude() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.LatitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Latitude' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                ' No range check is applied, so any text can be written here.
                Me(Me.tabledtTarget.LatitudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Longitude() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.LongitudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Longitude' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.LongitudeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' tbSOG, tbCOG, tbHDG and tbROT are four independent text columns. None of these accessors
        ''' converts units or checks a range.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbSOG() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtTarget.tbSOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbSOG' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbSOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbCOG() As String
            Get
                Try 
                    ' Reads tbCOG as stored text; an empty cell throws the wrapped exception
                    ' below.
                    Return CType(Me(Me.tabledtTarget.tbCOGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbCOG' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbCOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbHDG() As String
            Get
                Try 
                    ' Reads tbHDG the same way. There is no fallback value, so a missing heading
                    ' has to be detected with IsNull before this call.
                    Return CType(Me(Me.tabledtTarget.tbHDGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbHDG' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtTarget.tbHDGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbROT() As String
            Get
                Try 
                    ' Reads tbROT, the last accessor in this class, with the same cast-or-wrap
                    ' behaviour.
                    Return CType(Me(Me.tabledtTarget.tbROTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbROT' in table 'dtTarget' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing tbROT marks the row changed like every other setter here, even when the
                ' new text equals the old text.
                Me(Me.tabledtTarget.tbROTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
