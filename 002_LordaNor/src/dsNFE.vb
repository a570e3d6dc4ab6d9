Partial Public Class dsNFE

End Class
