''' <summary>
''' Holds one shared DAO database engine, created once and reachable anywhere in this assembly.
''' </summary>
Module UpgradeSupport
	Friend DAODBEngine_definst As DAO.DBEngine = New DAO.DBEngine()
End Module
