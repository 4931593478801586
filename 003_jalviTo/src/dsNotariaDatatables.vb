Partial Class dsNotariaDatatables
    Partial Public Class dtDatosOperacionDataTable

    End Class

End Class
