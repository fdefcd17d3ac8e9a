Public Class frmSystemInfo

End Class
