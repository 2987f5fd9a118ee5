Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    Partial Public Class dtRadarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

    End Class

End Class
