' ProfiloagDS: the typed DataSet of PROFILOAG with its TableAdapter. Utility's ProfiloDS (its lookup dialog) has the same
' table and columns, so one piece of code serves both.
Public Class ProfiloagDS
    Inherits Utility.ProfiloDS
End Class

Namespace ProfiloagDSTableAdapters
    Public Class PROFILOAGTableAdapter
        Inherits Utility.ProfiloDSTableAdapters.PROFILOAGTableAdapter
    End Class
End Namespace
