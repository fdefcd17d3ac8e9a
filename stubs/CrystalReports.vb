' Stand-in for Crystal Reports' engine (CrystalDecisions.CrystalReports.Engine), which can't be
' had here: a report class that keeps the file name it is given. Nothing is loaded or rendered.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Inherits System.ComponentModel.Component

        Public Property FileName As String
    End Class

End Namespace
