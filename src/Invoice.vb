''' <summary>
''' Typed report for Invoice.rpt, shown by ReportFrm.
''' </summary>
Public Class Invoice
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
        Me.FileName = "Invoice.rpt"
    End Sub
End Class
