Public Class frmProductRecord

End Class
