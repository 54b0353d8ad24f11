Partial Class dsFactura
    Partial Class dtFacturaDataTable

    End Class

End Class
