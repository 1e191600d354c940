' A PNR's TQTs and issuing the marked one (stubs/FareServices/data/pnrs.csv). Only this
' class issues, XYZ789 once; the stand-in keeps that in memory until it stops.
<Collection("App")>
Public Class TicketTests
    Function Read(pnr As String) As Fares
        ' Tab index 3 holds the PNR and ticket fields.
        Dim f = Ui.Fares(3)
        f.TextBoxPNRTKT.Text = pnr
        f.Button11.PerformClick()
        Return f
    End Function

    <Fact> Sub PnrTqtsFillTheGridAndTotal()
        Ui.Run(Sub()
                   Dim f = Read("ABC123")
                   ' Each row gives the TQT, passengers, fare, tax, total and airline, so 2 ×
                   ' (1450 + 620) = 4140 and 1 × (1090 + 620) = 1710.
                   Assert.Equal({"1|2|1450|620|4140|LH", "2|1|1090|620|1710|LH"}, f.DataGridViewTicket.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells(0).Value, r.Cells(1).Value, r.Cells(4).Value, r.Cells(5).Value, r.Cells(6).Value, r.Cells(8).Value)).ToArray())
                   ' The total is the sum of the rows, 4140 + 1710 = 5850.
                   Assert.Equal("5850", f.TextBoxTktTotal.Text)
                   Assert.Equal({1, 2}, f.ComboBoxSelectTQT.Items.Cast(Of Integer))
               End Sub)
    End Sub

    <Fact> Sub WrongOrUnknownPnrStops()
        Ui.Run(Sub()
                   ' ABC1 is refused as a PNR. QQQ999 is accepted as one but is not found, which
                   ' gives the second message.
                   Read("ABC1")
                   Read("QQQ999")
                   Assert.Equal({"Please enter a valid PNR!", "PNR NOT FOUND"}, Ui.Messages)
               End Sub)
    End Sub

    <Fact> Sub IssuingTheMarkedTqt()
        Ui.Run(Sub()
                   Dim f = Read("XYZ789")
                   f.CheckBoxEticket.Checked = True
                   Ui.ClickCell(f.DataGridViewTicket, 0, 0)
                   Assert.Equal({"SK", "1-2", "1"}, {f.TextBoxVC.Text, f.TextBoxSegments.Text, f.ComboBoxTQTNo.Text})
                   Assert.True(f.ButtonIssue.Enabled)
                   f.ButtonIssue.PerformClick()
                   ' After issuing, no TQT is left to select, and a new click on the row leaves
                   ' Issue disabled.
                   Assert.Empty(f.ComboBoxSelectTQT.Items)
                   Ui.ClickCell(f.DataGridViewTicket, 0, 0)
                   Assert.False(f.ButtonIssue.Enabled)
                   ' Issue is enabled by hand to check that the service itself refuses a second
                   ' issue of XYZ789 within the run.
                   f.ButtonIssue.Enabled = True
                   f.ButtonIssue.PerformClick()
                   Assert.Equal({"TQT 1 of PNR XYZ789 issued. Total: 325", "TQT ALREADY ISSUED"}, Ui.Messages)
               End Sub)
    End Sub

    <Fact> Sub ETicketAskedWhereNoneCanBeGiven()
        Ui.Run(Sub()
                   Dim f = Read("ABC123")
                   f.CheckBoxEticket.Checked = True
                   ' Row 1 (TQT 2) with e-ticket ticked is refused, and both TQTs stay selectable.
                   Ui.ClickCell(f.DataGridViewTicket, 0, 1)
                   f.ButtonIssue.PerformClick()
                   Assert.Equal({"NO E-TICKET POSSIBLE FOR THIS TQT"}, Ui.Messages)
                   Assert.Equal(2, f.ComboBoxSelectTQT.Items.Count)
               End Sub)
    End Sub
End Class
