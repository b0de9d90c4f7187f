' Provides one DAO database engine instance shared across the project.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Module UpgradeSupport

    ''' <summary>
    ''' Created when the module is first used, then reused by every caller.
    ''' </summary>
    Friend DAODBEngine_definst As DAO.DBEngine = New DAO.DBEngine

End Module
