Partial Class Land_Management_SystemDataSet

    Partial Class For_SaleDataTable

    End Class

End Class
