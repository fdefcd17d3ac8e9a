Public Class frmProductPricing

End Class
