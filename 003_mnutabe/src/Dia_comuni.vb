''' <summary>
''' City picker of the Stampe tab: Utility's Dia_citta, handing the chosen town back in D_citta
''' (a cancel leaves D_citta as the caller set it).
''' </summary>
Public Class Dia_comuni
    Inherits Utility.Dia_citta

    Private Sub Dia_comuni_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible AndAlso P_incomune IsNot Nothing AndAlso P_incomune <> "ANNULLA" Then D_citta = P_incomune
    End Sub
End Class
