Namespace JeuDuPendu
''' <summary>
''' Holds one DAO DBEngine for the whole program, created when the module is first used.
''' </summary>
Module UpgradeSupport
    ' Upgrade Support added these module-level declarations
    Friend DAODBEngine_definst As New DAO.DBEngine()
End Module
End Namespace
