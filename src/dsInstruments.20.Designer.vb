Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtVelocityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtVelocityRow() As dtVelocityRow
            Return CType(Me.NewRow,dtVelocityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtVelocityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtVelocityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtVelocityRowChangedEvent) Is Nothing) Then
                RaiseEvent dtVelocityRowChanged(Me, New dtVelocityRowChangeEvent(CType(e.Row,dtVelocityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtVelocityRowChangingEvent) Is Nothing) Then
                RaiseEvent dtVelocityRowChanging(Me, New dtVelocityRowChangeEvent(CType(e.Row,dtVelocityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtVelocityRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtVelocityRowDeleted(Me, New dtVelocityRowChangeEvent(CType(e.Row,dtVelocityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtVelocityRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtVelocityRowDeleting(Me, New dtVelocityRowChangeEvent(CType(e.Row,dtVelocityRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtVelocityRow(ByVal row As dtVelocityRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
