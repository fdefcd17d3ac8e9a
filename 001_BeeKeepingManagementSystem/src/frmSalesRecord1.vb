Public Class frmSalesRecord1

End Class
