' DAO.DBEngine の代わり。Access のデータベースエンジン(COM)はここでは使えないので、
' 何もしないクラスを置く。
Namespace DAO
    Public Class DBEngine
    End Class
End Namespace
