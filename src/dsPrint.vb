Partial Class dsPrint
    Partial Class defective_partsDataTable

    End Class

End Class
