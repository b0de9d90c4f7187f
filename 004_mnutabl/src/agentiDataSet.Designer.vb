' agentiDataSet: the typed DataSet of AGENTI with its TableAdapter. Utility's AgentiDS (Dia_agenti) has
' the same table and columns, so one piece of code serves both.
Public Class agentiDataSet
    Inherits Utility.AgentiDS
End Class

Namespace agentiDataSetTableAdapters
    Public Class AGENTITableAdapter
        Inherits Utility.AgentiDSTableAdapters.AGENTITableAdapter
    End Class
End Namespace
