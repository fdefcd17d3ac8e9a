Public Class frmLoginDetails

End Class
