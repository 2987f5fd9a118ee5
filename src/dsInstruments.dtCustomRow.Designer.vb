Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtCustomRow
        Inherits Global.System.Data.DataRow
        Private tabledtCustom As dtCustomDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtCustom = CType(Me.Table,dtCustomDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                If Me.IsIDNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.IDColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbTag() As String
            Get
                If Me.IstbTagNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbTagColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbTagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkBurstMode() As Boolean
            Get
                If Me.IschkBurstModeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.chkBurstModeColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.chkBurstModeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbInterval() As String
            Get
                If Me.IstbIntervalNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbIntervalColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbIntervalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmbSelectedPort() As Integer
            Get
                If Me.IscmbSelectedPortNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.cmbSelectedPortColumn),Integer)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.cmbSelectedPortColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chkCheckSum() As Boolean
            Get
                If Me.IschkCheckSumNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.chkCheckSumColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.chkCheckSumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbAlt() As String
            Get
                If Me.IstbAltNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbAltColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbAltColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbCourse() As String
            Get
                If Me.IstbCourseNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbCourseColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbCourseColumn) = value
            End Set
        End Property

        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbVelocity() As String
            Get
                If Me.IstbVelocityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabledtCustom.tbVelocityColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbVelocityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tbRudder() As String
            Get
                If Me.IstbRudderNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabledtCustom.tbRudderColumn),String)
                End If
            End Get
            Set
                Me(Me.tabledtCustom.tbRudderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tabledtCustom.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tabledtCustom.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbTagNull() As Boolean
            Return Me.IsNull(Me.tabledtCustom.tbTagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbTagNull()
            Me(Me.tabledtCustom.tbTagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkBurstModeNull() As Boolean
            Return Me.IsNull(Me.tabledtCustom.chkBurstModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkBurstModeNull()
            Me(Me.tabledtCustom.chkBurstModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbIntervalNull() As Boolean
            Return Me.IsNull(Me.tabledtCustom.tbIntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbIntervalNull()
            Me(Me.tabledtCustom.tbIntervalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscmbSelectedPortNull() As Boolean
            Return Me.IsNull(Me.tabledtCustom.cmbSelectedPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcmbSelectedPortNull()
            Me(Me.tabledtCustom.cmbSelectedPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschkCheckSumNull() As Boolean
            Return Me.IsNull(Me.tabledtCustom.chkCheckSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchkCheckSumNull()
            Me(Me.tabledtCustom.chkCheckSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbAltNull() As Boolean
            Return Me.IsNull(Me.tabledtCustom.tbAltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbAltNull()
            Me(Me.tabledtCustom.tbAltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbCourseNull() As Boolean
            Return Me.IsNull(Me.tabledtCustom.tbCourseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbCourseNull()
            Me(Me.tabledtCustom.tbCourseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbVelocityNull() As Boolean
            Return Me.IsNull(Me.tabledtCustom.tbVelocityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbVelocityNull()
            Me(Me.tabledtCustom.tbVelocityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstbRudderNull() As Boolean
            Return Me.IsNull(Me.tabledtCustom.tbRudderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettbRudderNull()
            Me(Me.tabledtCustom.tbRudderColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
