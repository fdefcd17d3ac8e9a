Public Class frmEquiSales

End Class
