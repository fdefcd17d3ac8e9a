Public Class frmequiSalesRecord

End Class
