Public Class frmEquipmentsStock

End Class
