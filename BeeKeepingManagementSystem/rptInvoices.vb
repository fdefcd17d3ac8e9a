''' <summary>
''' The invoices report that frmMain holds as rptInvoices1.
''' </summary>
Public Class rptInvoices
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
