Public Class frmSalesRecord

End Class
