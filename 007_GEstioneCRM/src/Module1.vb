''' <summary>
''' Holds public variables that the whole project shares; a module's fields exist only once per
''' application, so a value set anywhere stays visible everywhere until it is overwritten.
''' </summary>
Module Module1
    '--------------parametri passati fra programmi-------------
    Public D_CodCau As String
    Public D_DesCau As String
    Public D_gru As String
    Public D_con As String
    Public D_sot As String
    Public D_des As String
    Public D_codazi As String
    ''' <summary>
    ''' Starts as an empty string, while the other string fields here stay Nothing until assigned.
    ''' </summary>
    Public Cod_Azi As String = ""
    '--------------parametri Globali Utente--------------
    Public AZI_User As String
    ''' <summary>
    ''' Stays False unless some code sets it.
    ''' </summary>
    Public G_Admin As Boolean = False
    '----------------Visibilita Aziende------------------
    Public G_azinew As Boolean
    Public G_azivis As Boolean
    '----------------------------------------------------
    '----------------------mail--------------------------
    Public G_email As String
    Public G_smtp As String
End Module
