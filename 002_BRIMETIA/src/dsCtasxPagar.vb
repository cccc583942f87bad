Partial Class dsCtasxPagar
    Partial Class tmpCTAPAGDataTable

    End Class

End Class
