Public Class frmCustomerRecord3

End Class
