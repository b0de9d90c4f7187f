'''<summary>
'''CONTATTI: the same DataSet as Utility.ContDS (its 24 columns); the adapter with the queries of this part is in ContattiDSTableAdapters.
'''</summary>
Public Class ContattiDS
    Inherits Utility.ContDS
End Class
