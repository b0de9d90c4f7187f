''' <summary>
''' Holds project-wide public variables and no logic; because a VB module's members are shared and
''' need no qualifier, any code in the project can read or overwrite them, and each value lasts
''' until reassigned.
''' </summary>
Module Module1


   Public G_PNnuoreg As Boolean
   Public D_gru As String
   Public D_con As String
   Public D_sot As String
   ''' <summary>
   ''' Only these four fields get explicit starting values; the other strings start as Nothing
   ''' rather than empty.
   ''' </summary>
   Public D_elcod As String = ""
   Public D_eldes As String = ""
   Public D_elper As Double = 0
   Public D_elsco As Double = 0
   Public D_des As String
   Public D_tipo As String
   Public D_natura As String
   Public D_CodCau As String
   Public D_DesCau As String
   Public D_codval As String
   Public D_desval As String
   Public Cau_moviva As Boolean
   Public Cau_ccmovi As String

   Public D_ragsoc As String
   ''' <summary>
   ''' This one declaration makes both fields Integer, each starting at 0.
   ''' </summary>
   Public D_codice, D_codcli As Integer
   Public D_codart As String
   Public D_codmag As String
   Public D_desart As String
   Public D_iva As String
   Public D_um As String

   Public D_cap As String
   Public D_citta As String
   Public D_despag As String
   Public D_codpag As String
   Public D_prov As String
   Public D_importo As Double
   Public D_imposta As Double
   Public G_nuocli As Boolean

End Module
