' TB_soddis_DS: the typed DataSet of TB_SODDIS with its TableAdapter. Utility's TBsoddisf_DS (its lookup dialog) has the same
' table and columns, so one piece of code serves both.
Public Class TB_soddis_DS
    Inherits Utility.TBsoddisf_DS
End Class

Namespace TB_soddis_DSTableAdapters
    Public Class TB_SODDISTableAdapter
        Inherits Utility.TBsoddisf_DSTableAdapters.TB_SODDISTableAdapter
    End Class
End Namespace
