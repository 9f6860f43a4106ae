Partial Class dstCaissonPile
    Partial Public Class ADataTable

    End Class

    Partial Public Class B1DataTable

    End Class

    Partial Public Class B2DataTable

    End Class

    Partial Public Class CDataTable

    End Class

    Partial Public Class DoshitsuDataTable

    End Class
End Class
