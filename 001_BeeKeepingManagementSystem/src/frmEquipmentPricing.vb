Public Class frmEquipmentPricing

End Class
