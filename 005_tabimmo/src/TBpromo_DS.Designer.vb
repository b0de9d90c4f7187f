' TBpromo_DS: the typed DataSet of TB_PROMO with its TableAdapter. Utility's TBpromo_DS (its lookup dialog) has the same
' table and columns, so one piece of code serves both.
Public Class TBpromo_DS
    Inherits Utility.TBpromo_DS
End Class

Namespace TBpromo_DSTableAdapters
    Public Class TB_PROMOTableAdapter
        Inherits Utility.TBpromo_DSTableAdapters.TB_PROMOTableAdapter
    End Class
End Namespace
