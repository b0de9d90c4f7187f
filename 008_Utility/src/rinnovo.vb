''' <summary>
''' Renewal dialog of the licence check (CRM.controllad and controllacopia, which end the program
''' after it): stores the new activation key that the user types, as attivaprog does, for the next
''' start.
''' </summary>
Public Class rinnovo
    Inherits attivaprog

    Public Sub New()
        MyBase.New()
        Me.Name = "rinnovo"
        Me.Text = "Rinnovo licenza"
    End Sub
End Class
