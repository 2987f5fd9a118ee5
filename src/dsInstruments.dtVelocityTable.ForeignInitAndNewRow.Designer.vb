Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtVelocityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
#If OTHER_VERSION Then
        Private columnFfoneID As Global.System.Data.DataColumn
        
        Private columnGroupID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnEU As Global.System.Data.DataColumn
        
        Private columnStCor As Global.System.Data.DataColumn
        
        Private columnDriftCoeff As Global.System.Data.DataColumn
        
        Private columnXducerOff As Global.System.Data.DataColumn
        
        Private columnRefCor As Global.System.Data.DataColumn
        
        Private columnTau10 As Global.System.Data.DataColumn
        
        Private columnTau30 As Global.System.Data.DataColumn
        
        Private columnCzero As Global.System.Data.DataColumn
        
        Private columnredo17 As Global.System.Data.DataColumn
        
        Private columnredo18 As Global.System.Data.DataColumn
        
        Private columnrCor As Global.System.Data.DataColumn
        
        Private columnrCoeff As Global.System.Data.DataColumn
        
        Private columnPsixF As Global.System.Data.DataColumn
        
        Private columnMask As Global.System.Data.DataColumn
        
        Private columnCurrCor As Global.System.Data.DataColumn
        
        Private columnTide As Global.System.Data.DataColumn
        
        Private columnCoeffA1 As Global.System.Data.DataColumn
        
        Private columnCoeffA2 As Global.System.Data.DataColumn
        
        Private columnCoeffB1 As Global.System.Data.DataColumn
        
        Private columnCoeffB2 As Global.System.Data.DataColumn
        
        Private columnFreq5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFfoneID = New Global.System.Data.DataColumn("ffoneID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFfoneID)
            Me.columnGroupID = New Global.System.Data.DataColumn("GroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnEU = New Global.System.Data.DataColumn("EU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEU)
            Me.columnStCor = New Global.System.Data.DataColumn("StCor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStCor)
            Me.columnDriftCoeff = New Global.System.Data.DataColumn("DriftCoeff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriftCoeff)
            Me.columnXducerOff = New Global.System.Data.DataColumn("XducerOff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXducerOff)
            Me.columnRefCor = New Global.System.Data.DataColumn("RefCor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefCor)
            Me.columnTau10 = New Global.System.Data.DataColumn("Tau10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTau10)
            Me.columnTau30 = New Global.System.Data.DataColumn("Tau30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTau30)
            Me.columnCzero = New Global.System.Data.DataColumn("Czero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCzero)
            Me.columnredo17 = New Global.System.Data.DataColumn("redo17", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnredo17)
            Me.columnredo18 = New Global.System.Data.DataColumn("redo18", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnredo18)
            Me.columnrCor = New Global.System.Data.DataColumn("rCor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrCor)
            Me.columnrCoeff = New Global.System.Data.DataColumn("rCoeff", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrCoeff)
            Me.columnPsixF = New Global.System.Data.DataColumn("PsixF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPsixF)
            Me.columnMask = New Global.System.Data.DataColumn("Mask", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMask)
            Me.columnCurrCor = New Global.System.Data.DataColumn("CurrCor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrCor)
            Me.columnTide = New Global.System.Data.DataColumn("Tide", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTide)
            Me.columnCoeffA1 = New Global.System.Data.DataColumn("CoeffA1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffA1)
            Me.columnCoeffA2 = New Global.System.Data.DataColumn("CoeffA2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffA2)
            Me.columnCoeffB1 = New Global.System.Data.DataColumn("CoeffB1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffB1)
            Me.columnCoeffB2 = New Global.System.Data.DataColumn("CoeffB2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeffB2)
            Me.columnFreq5 = New Global.System.Data.DataColumn("Freq5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreq5)
            Me.columnEU.Caption = ""
            Me.columnredo18.DefaultValue = CType(False, Object)
            Me.columnrCor.DefaultValue = CType("", String)
            Me.columnrCoeff.Caption = ""
            Me.columnPsixF.Caption = ""
            Me.columnMask.Caption = ""
            Me.columnCoeffA2.DefaultValue = CType("", String)
            Me.columnCoeffB1.DefaultValue = CType("", String)
            Me.columnCoeffB2.DefaultValue = CType("", String)
            Me.columnFreq5.DefaultValue = CType("", String)
        End Sub
        
#End If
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
