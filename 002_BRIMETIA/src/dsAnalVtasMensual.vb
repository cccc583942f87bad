Partial Class dsAnalVtasMensual

    Partial Public Class Cab_Ven1DataTable
    End Class

End Class
