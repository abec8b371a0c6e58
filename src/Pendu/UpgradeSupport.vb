' Keeps one DAO database engine object, created when the module is first used and shared by code
' anywhere in this assembly.
Option Strict Off
Option Explicit On
Namespace Pendu
Friend Module UpgradeSupport
	Friend DAODBEngine_definst As DAO.DBEngine = New DAO.DBEngineClass
End Module
End Namespace
