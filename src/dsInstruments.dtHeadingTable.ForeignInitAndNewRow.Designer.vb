Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtHeadingDataTable
        Inherits Global.System.Data.DataTable
        
#If OTHER_VERSION Then
        Private _dtHeadingheadingColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingheading2Column As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_TargetColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_ToolbarPanelsColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_ColumnTitleSelectColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingtreeImageColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingtreeSelectedImageColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingColorColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingparentIDColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingMoons_AllowCheckbox_BodyColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingMoons_AllowCheckback_BackgroundColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_LayoutColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_ColumnWidthColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_StorageLocationColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_IsTalkerColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_IsOtherDeviceColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_IsMineColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_CommentsColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingidColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_NextScannerDefaultChangedColumn As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_Flag1Column As Global.System.Data.DataColumn
        
        Private _dtHeadingNTST_Flag2Column As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars7()
            Me._dtHeadingheadingColumn = MyBase.Columns("heading")
            Me._dtHeadingheading2Column = MyBase.Columns("heading2")
            Me._dtHeadingNTST_TargetColumn = MyBase.Columns("NTST_Target")
            Me._dtHeadingNTST_ToolbarPanelsColumn = MyBase.Columns("NTST_ToolbarPanels")
            Me._dtHeadingNTST_ColumnTitleSelectColumn = MyBase.Columns("NTST_ColumnTitleSelect")
            Me._dtHeadingtreeImageColumn = MyBase.Columns("treeImage")
            Me._dtHeadingtreeSelectedImageColumn = MyBase.Columns("treeSelectedImage")
            Me._dtHeadingColorColumn = MyBase.Columns("Color")
            Me._dtHeadingparentIDColumn = MyBase.Columns("parentID")
            Me._dtHeadingMoons_AllowCheckbox_BodyColumn = MyBase.Columns("Moons_AllowCheckbox_Body")
            Me._dtHeadingMoons_AllowCheckback_BackgroundColumn = MyBase.Columns("Moons_AllowCheckback_Background")
            Me._dtHeadingNTST_LayoutColumn = MyBase.Columns("NTST_Layout")
            Me._dtHeadingNTST_ColumnWidthColumn = MyBase.Columns("NTST_ColumnWidth")
            Me._dtHeadingNTST_StorageLocationColumn = MyBase.Columns("NTST_StorageLocation")
            Me._dtHeadingNTST_IsTalkerColumn = MyBase.Columns("NTST_IsTalker")
            Me._dtHeadingNTST_IsOtherDeviceColumn = MyBase.Columns("NTST_IsOtherDevice")
            Me._dtHeadingNTST_IsMineColumn = MyBase.Columns("NTST_IsMine")
            Me._dtHeadingNTST_CommentsColumn = MyBase.Columns("NTST_Comments")
            Me._dtHeadingidColumn = MyBase.Columns("id")
            Me._dtHeadingNTST_NextScannerDefaultChangedColumn = MyBase.Columns("NTST_NextScannerDefaultChanged")
            Me._dtHeadingNTST_Flag1Column = MyBase.Columns("NTST_Flag1")
            Me._dtHeadingNTST_Flag2Column = MyBase.Columns("NTST_Flag2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass9()
            Me._dtHeadingheadingColumn = New Global.System.Data.DataColumn("heading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingheadingColumn)
            Me._dtHeadingheading2Column = New Global.System.Data.DataColumn("heading2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingheading2Column)
            Me._dtHeadingNTST_TargetColumn = New Global.System.Data.DataColumn("NTST_Target", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_TargetColumn)
            Me._dtHeadingNTST_ToolbarPanelsColumn = New Global.System.Data.DataColumn("NTST_ToolbarPanels", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_ToolbarPanelsColumn)
            Me._dtHeadingNTST_ColumnTitleSelectColumn = New Global.System.Data.DataColumn("NTST_ColumnTitleSelect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_ColumnTitleSelectColumn)
            Me._dtHeadingtreeImageColumn = New Global.System.Data.DataColumn("treeImage", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingtreeImageColumn)
            Me._dtHeadingtreeSelectedImageColumn = New Global.System.Data.DataColumn("treeSelectedImage", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingtreeSelectedImageColumn)
            Me._dtHeadingColorColumn = New Global.System.Data.DataColumn("Color", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingColorColumn)
            Me._dtHeadingparentIDColumn = New Global.System.Data.DataColumn("parentID", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingparentIDColumn)
            Me._dtHeadingMoons_AllowCheckbox_BodyColumn = New Global.System.Data.DataColumn("Moons_AllowCheckbox_Body", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingMoons_AllowCheckbox_BodyColumn)
            Me._dtHeadingMoons_AllowCheckback_BackgroundColumn = New Global.System.Data.DataColumn("Moons_AllowCheckback_Background", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingMoons_AllowCheckback_BackgroundColumn)
            Me._dtHeadingNTST_LayoutColumn = New Global.System.Data.DataColumn("NTST_Layout", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_LayoutColumn)
            Me._dtHeadingNTST_ColumnWidthColumn = New Global.System.Data.DataColumn("NTST_ColumnWidth", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_ColumnWidthColumn)
            Me._dtHeadingNTST_StorageLocationColumn = New Global.System.Data.DataColumn("NTST_StorageLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_StorageLocationColumn)
            Me._dtHeadingNTST_IsTalkerColumn = New Global.System.Data.DataColumn("NTST_IsTalker", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_IsTalkerColumn)
            Me._dtHeadingNTST_IsOtherDeviceColumn = New Global.System.Data.DataColumn("NTST_IsOtherDevice", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_IsOtherDeviceColumn)
            Me._dtHeadingNTST_IsMineColumn = New Global.System.Data.DataColumn("NTST_IsMine", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_IsMineColumn)
            Me._dtHeadingNTST_CommentsColumn = New Global.System.Data.DataColumn("NTST_Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_CommentsColumn)
            Me._dtHeadingidColumn = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingidColumn)
            Me._dtHeadingNTST_NextScannerDefaultChangedColumn = New Global.System.Data.DataColumn("NTST_NextScannerDefaultChanged", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_NextScannerDefaultChangedColumn)
            Me._dtHeadingNTST_Flag1Column = New Global.System.Data.DataColumn("NTST_Flag1", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_Flag1Column)
            Me._dtHeadingNTST_Flag2Column = New Global.System.Data.DataColumn("NTST_Flag2", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dtHeadingNTST_Flag2Column)
            Me._dtHeadingNTST_TargetColumn.Caption = "Target"
            Me._dtHeadingNTST_ToolbarPanelsColumn.Caption = "Toolbar Panels"
            Me._dtHeadingNTST_ColumnTitleSelectColumn.Caption = "Column Title Select"
            Me._dtHeadingtreeImageColumn.Caption = "Tree Image"
            Me._dtHeadingtreeSelectedImageColumn.Caption = "Tree Selected Image"
            Me._dtHeadingColorColumn.Caption = "Color"
            Me._dtHeadingparentIDColumn.Caption = "Parent ID"
            Me._dtHeadingMoons_AllowCheckbox_BodyColumn.Caption = "Allow Checkbox Body"
            Me._dtHeadingNTST_ColumnWidthColumn.DefaultValue = CType(False, Object)
            Me._dtHeadingNTST_StorageLocationColumn.DefaultValue = CType("", Object)
            Me._dtHeadingNTST_IsTalkerColumn.Caption = "Is Talker"
            Me._dtHeadingNTST_IsOtherDeviceColumn.Caption = "Is Other Device"
            Me._dtHeadingNTST_IsMineColumn.Caption = "Is Mine"
        End Sub
        
#End If
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtHeadingRow() As dtHeadingRow
            Return CType(Me.NewRow,dtHeadingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtHeadingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtHeadingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtHeadingRowChanged(Me, New dtHeadingRowChangeEvent(CType(e.Row,dtHeadingRow), e.Action))
        End Sub
        
    End Class
    
End Class
