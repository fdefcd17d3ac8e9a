Public Class frmStock

End Class
