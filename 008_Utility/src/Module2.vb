''' <summary>
''' Holds shared setup strings, and assegnadir builds the archive paths from G_azi, so G_azi must be
''' set before calling it.
''' </summary>
Module Module2


    Public G_ann As String
    Public G_azi As String
   Public G_rag As String
   Public F_forni As String
   Public F_artic As String
   Public F_clien As String
   Public G_dir As String
   Public Percorso As String
   Public G_repimm As String
   Public G_repacc As String
   Public G_repfdt As String
   Public G_repddt As String
   Public G_reppre As String
   Public G_mycrt As String

   Public Sub assegnadir()

      ' With G_azi = "01", G_dir becomes c:\gea.net\arc\01.
      G_dir = "c:\gea.net\arc\" & G_azi
      Percorso = "c:\gea.net\arc"
   End Sub

End Module
