' UtentiDS: the typed DataSet of UTENTI with its TableAdapter. The users' part (mnu_utenti) has the same table and
' columns, so one piece of code serves both.
Public Class UtentiDS
    Inherits mnu_utenti.UtentiDS
End Class

Namespace UtentiDSTableAdapters
    Public Class UTENTITableAdapter
        Inherits mnu_utenti.UtentiDSTableAdapters.UTENTITableAdapter
    End Class
End Namespace
