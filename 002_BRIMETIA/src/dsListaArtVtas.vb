Partial Class dsListaArtVtas
Partial Public Class Cab_ArtiDataTable

End Class

End Class
