' Stand-in for DAO.DBEngine, the Access database engine, which is COM and can't be had here. A
' plain class: the program makes one engine (UpgradeSupport) and calls nothing on it.
Namespace DAO
    Public Class DBEngine
    End Class
End Namespace
