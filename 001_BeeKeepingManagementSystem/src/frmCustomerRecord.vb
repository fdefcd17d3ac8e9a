Public Class frmCustomerRecord

End Class
