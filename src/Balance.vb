''' <summary>
''' Typed report for Balance.rpt, shown by ReportFrm.
''' </summary>
Public Class Balance
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
        Me.FileName = "Balance.rpt"
    End Sub
End Class
