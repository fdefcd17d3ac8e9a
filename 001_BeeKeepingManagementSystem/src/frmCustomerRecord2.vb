Public Class frmCustomerRecord2

End Class
