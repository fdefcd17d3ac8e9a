Public Class frmCustomerRecord1

End Class
