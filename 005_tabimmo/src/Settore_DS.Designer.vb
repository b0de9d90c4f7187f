' Settore_DS: the typed DataSet of TB_SETTORE with its TableAdapter. Utility's TB_settore_DS (its lookup dialog) has the same
' table and columns, so one piece of code serves both.
Public Class Settore_DS
    Inherits Utility.TB_settore_DS
End Class

Namespace Settore_DSTableAdapters
    Public Class TB_SETTORETableAdapter
        Inherits Utility.TB_settore_DSTableAdapters.TB_SETTORETableAdapter
    End Class
End Namespace
