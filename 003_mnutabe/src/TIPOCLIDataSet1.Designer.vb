'''<summary>
'''TB_TIPOCLI (tb_tipocli): the same DataSet and adapter as Utility.TIPOCLIDataSet1 (Dia_tipocli2).
'''</summary>
Public Class TIPOCLIDataSet1
    Inherits Utility.TIPOCLIDataSet1
End Class

Namespace TIPOCLIDataSet1TableAdapters
    Public Class TB_TIPOCLITableAdapter
        Inherits Utility.TIPOCLIDataSet1TableAdapters.TB_TIPOCLITableAdapter
    End Class
End Namespace
