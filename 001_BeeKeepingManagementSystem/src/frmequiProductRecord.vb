Public Class frmequiProductRecord

End Class
