Option Strict Off
Option Explicit On
Module UpgradeSupport
	''' <summary>
	''' One DAO engine shared by the whole program, made when this module is first used.
	''' </summary>
	Friend DAODBEngine_definst As New DAO.DBEngine
End Module
