' TBfonte_DS: the typed DataSet of TB_FONTE with its TableAdapter. Utility's TBfonte_DS (its lookup dialog) has the same
' table and columns, so one piece of code serves both.
Public Class TBfonte_DS
    Inherits Utility.TBfonte_DS
End Class

Namespace TBfonte_DSTableAdapters
    Public Class TB_FONTETableAdapter
        Inherits Utility.TBfonte_DSTableAdapters.TB_FONTETableAdapter
    End Class
End Namespace
