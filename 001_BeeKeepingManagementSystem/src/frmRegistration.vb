Public Class frmRegistration

End Class
