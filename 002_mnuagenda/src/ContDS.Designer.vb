'''<summary>
'''CONTATTI: the same DataSet as Utility.ContDS (its 24 columns); the adapter with the queries of this part is in ContDSTableAdapters.
'''</summary>
Public Class ContDS
    Inherits Utility.ContDS
End Class
