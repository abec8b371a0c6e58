' Stand-in for the DAO database engine, a COM library that can't be had here.
' It holds only what the two UpgradeSupport modules use: an engine that can be created.
' Nothing in the program reads or writes a database through it.
Namespace DAO
    Public Class DBEngine
    End Class

    Public Class DBEngineClass
        Inherits DBEngine
    End Class
End Namespace
