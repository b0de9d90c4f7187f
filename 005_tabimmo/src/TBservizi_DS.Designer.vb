' TBservizi_DS: the typed DataSet of TB_SERVIZI with its TableAdapter. Utility's TBservizi_DS (its lookup dialog) has the same
' table and columns, so one piece of code serves both.
Public Class TBservizi_DS
    Inherits Utility.TBservizi_DS
End Class

Namespace TBservizi_DSTableAdapters
    Public Class TB_SERVIZITableAdapter
        Inherits Utility.TBservizi_DSTableAdapters.TB_SERVIZITableAdapter
    End Class
End Namespace
