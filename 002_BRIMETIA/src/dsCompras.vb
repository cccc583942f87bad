Partial Class dsCompras
    Partial Class CONTROLDataTable

    End Class

End Class
