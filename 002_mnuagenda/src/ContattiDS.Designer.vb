'''<summary>
'''CONTATTI: the same DataSet as Utility.ContDS (its 24 columns); the adapter with the queries of this part is in ContattiDSTableAdapters.
'''</summary>
Public Class ContattiDS
    Inherits Utility.ContDS

    Public Sub New()
        MyBase.New()
        ' Jet's Yes/No fields are never Null: a new row starts unticked, as the check boxes bound to it show.
        Me.CONTATTI.CO_SVOLTOColumn.DefaultValue = False
        Me.CONTATTI.CO_CONFAPPColumn.DefaultValue = False
        Me.CONTATTI.CO_ANNULLATOColumn.DefaultValue = False
    End Sub
End Class
