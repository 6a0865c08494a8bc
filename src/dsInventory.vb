Partial Public Class dsInventory
End Class
