Public Class frmequiSalesRecord1

End Class
