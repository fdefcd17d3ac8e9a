Public Class frmProduct_Master

End Class
