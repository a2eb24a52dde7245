Partial Class dsNano
    Partial Public Class BancoDataTable

    End Class
End Class
