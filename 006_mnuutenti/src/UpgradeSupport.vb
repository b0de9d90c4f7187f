''' <summary>
''' Holds one shared DAO database engine for the project's code.
''' </summary>
Module UpgradeSupport
    Friend DAODBEngine_definst As New DAO.DBEngine
End Module
