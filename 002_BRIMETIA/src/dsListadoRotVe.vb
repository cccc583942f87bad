Partial Class dsListadoRotVe
End Class
