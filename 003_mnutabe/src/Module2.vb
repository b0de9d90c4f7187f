Imports Utility

Module Module2

    ''' <summary>
    ''' The single As String applies to every name listed.
    ''' </summary>
    Public G_dir, G_ann, G_ann1, G_azi, G_rag As String
    Public G_nuofor, G_visfor As Boolean
    Public G_mycrt As String
    Public D_codcli As Integer
    Public D_pre, D_ragsoc, D_des As String
    Public D_citta, D_cap, D_prov As String
    Public D_importo, D_imposta As Double
    Public Percorso As String

    ''' <summary>
    ''' Sets G_dir to the archive folder with G_azi appended, so G_azi must be assigned first;
    ''' Percorso holds the base folder without it.
    ''' </summary>
    Public Sub assegnadir()
        G_dir = "c:\gea.net\arc\" & G_azi
        Percorso = "c:\gea.net\arc"

    End Sub


End Module
