Public Class frmSales

End Class
