Partial Class dsListadoAjusteSalida
    Partial Class AJUSTEMDataTable

    End Class

End Class
