Option Strict Off
Option Explicit On
Module UpgradeSupport
	''' <summary>
	''' The engine is created the first time this module is used.
	''' </summary>
	Friend DAODBEngine_definst As DAO.DBEngine = New DAO.DBEngineClass 'For Database support
End Module
