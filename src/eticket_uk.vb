''' <summary>
''' Typed report for eticket-uk.rpt, shown by ReportFrm.
''' </summary>
Public Class eticket_uk
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
        Me.FileName = "eticket-uk.rpt"
    End Sub
End Class
