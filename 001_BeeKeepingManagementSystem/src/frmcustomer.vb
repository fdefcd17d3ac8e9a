Public Class frmcustomer

End Class
