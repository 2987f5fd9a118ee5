Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtUDPsettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _tbIPaddressColumn As Global.System.Data.DataColumn
        
        Private _tbLocalPortColumn As Global.System.Data.DataColumn
        
        Private _tbRemotePortColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtUDPsettings"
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
        Public ReadOnly Property tbIPaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me._tbIPaddressColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbLocalPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me._tbLocalPortColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tbRemotePortColumn() As Global.System.Data.DataColumn
            Get
                Return Me._tbRemotePortColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtUDPsettingsRow
            Get
                Return CType(Me.Rows(index),dtUDPsettingsRow)
            End Get
        End Property
        
        Public Event dtUDPsettingsRowChanging As dtUDPsettingsRowChangeEventHandler
        
        Public Event dtUDPsettingsRowChanged As dtUDPsettingsRowChangeEventHandler
        
        Public Event dtUDPsettingsRowDeleting As dtUDPsettingsRowChangeEventHandler
        
        Public Event dtUDPsettingsRowDeleted As dtUDPsettingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtUDPsettingsRow(ByVal row As dtUDPsettingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtUDPsettingsRow(ByVal tbIPaddress As String, ByVal tbLocalPort As String, ByVal tbRemotePort As String) As dtUDPsettingsRow
            Dim rowdtUDPsettingsRow As dtUDPsettingsRow = CType(Me.NewRow,dtUDPsettingsRow)
            Dim columnValuesArray() As Object = New Object() {tbIPaddress, tbLocalPort, tbRemotePort}
            rowdtUDPsettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtUDPsettingsRow)
            Return rowdtUDPsettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtUDPsettingsDataTable = CType(MyBase.Clone,dtUDPsettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtUDPsettingsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._tbIPaddressColumn = MyBase.Columns("tbIPaddress")
            Me._tbLocalPortColumn = MyBase.Columns("tbLocalPort")
            Me._tbRemotePortColumn = MyBase.Columns("tbRemotePort")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._tbIPaddressColumn = New Global.System.Data.DataColumn("tbIPaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tbIPaddressColumn)
            Me._tbLocalPortColumn = New Global.System.Data.DataColumn("tbLocalPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tbLocalPortColumn)
            Me._tbRemotePortColumn = New Global.System.Data.DataColumn("tbRemotePort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tbRemotePortColumn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtUDPsettingsRow() As dtUDPsettingsRow
            Return CType(Me.NewRow,dtUDPsettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtUDPsettingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtUDPsettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtUDPsettingsRowChanged(Me, New dtUDPsettingsRowChangeEvent(CType(e.Row,dtUDPsettingsRow), e.Action))
        End Sub
        
    End Class
    
End Class
