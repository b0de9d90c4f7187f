'''<summary>
'''INDAGINI with the customer's name (contatti's grid): the same DataSet and adapter as Utility.Indagini_DS.
'''</summary>
Public Class IndaginiDS
    Inherits Utility.Indagini_DS
End Class

Namespace IndaginiDSTableAdapters
    Public Class INDAGINITableAdapter
        Inherits Utility.Indagini_DSTableAdapters.INDAGINITableAdapter
    End Class
End Namespace
