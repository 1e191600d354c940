' The Account tab, the Print window and News.
<Collection("App")>
Public Class AccountTests
    ''' <summary>
    ''' Returns the ReportFrm instance that My.Forms keeps, so every use here reaches the same Print
    ''' window that the grid clicks and toolbar buttons bring up.
    ''' </summary>
    ReadOnly Property Print As ReportFrm
        Get
            Return Global.AmadeusPrices.My.MyProject.Forms.ReportFrm
        End Get
    End Property

    <Fact> Sub AccountListsTheOfficesOpenInvoices()
        ' Four invoice rows: three for office TST01 numbered 5, -1 and 0, and one for TST02. Each
        ' inner array becomes the ParamArray of Sql and fills the four ? in order.
        For Each r In {({"TST01", 5, "ABCDE", 100.0}), ({"TST01", -1, "FGHIJ", 50.0}), ({"TST01", 0, "KLMNO", 70.0}), ({"TST02", 6, "PQRST", 80.0})}
            Ui.Sql("INSERT INTO Invoice (CustomerNo, InvoiceNo, PNRNo, Total) VALUES (?, ?, ?, ?)", r)
        Next
        Try
            Ui.Run(Sub()
                       Dim f = Ui.Fares(5)
                       AMOfficeID = "TST01"
                       Ui.Click(f.TabPage4)
                       ' Only TST01's rows numbered above zero or exactly -1 are expected, listed
                       ' as -1 then 5. Invoice 0 and TST02's invoice 6 stay out.
                       Assert.Equal({-1, 5}, f.DataGridBalance.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(1).Value)))
                       ' The balance is the sum of the listed totals, 50 + 100 = 150. The 70 of
                       ' invoice 0 is not counted.
                       Assert.Equal({"TST01", "150"}, {f.AccCust.Text, f.TextBoxTotBal.Text})
                       ' Column 8 of row 1 (invoice 5) is expected to set an invoice formula in
                       ' Print. Column 9 of row 0 (PNR FGHIJ) is expected to set an e-ticket
                       ' formula on that PNR.
                       Ui.ClickCell(f.DataGridBalance, 8, 1)
                       Assert.EndsWith("{Invoice.Invoiceno} = 5", Print.CRW.Text)
                       ' Fares is made active again, so the ActiveMdiChild check shows that the
                       ' second click brought Print forward itself.
                       f.Activate()
                       Ui.ClickCell(f.DataGridBalance, 9, 0)
                       Assert.Same(Print, f.MdiParent.ActiveMdiChild)
                       Assert.EndsWith("{Ticket.PNRno} = 'FGHIJ' and {Ticket.Type} = 'E'", Print.CRW.Text)
                   End Sub)
        Finally
            ' The rows of both offices are removed even when an assertion fails, so no other test
            ' reading Invoice sees them.
            Ui.Sql("DELETE FROM Invoice WHERE CustomerNo IN (?, ?)", "TST01", "TST02")
        End Try
    End Sub

    <Fact> Sub PrintWindowBalanceEticketAndInvoiceList()
        Ui.Run(Sub()
                   CType(Ui.Fares().MdiParent, MDIParent1).ToolStripButtonPrint.PerformClick()
                   AMOfficeID = "TST01"
                   Print.ToolStripButtonBalance.PerformClick()
                   ' The balance formula selects the office's invoices numbered above zero or -1,
                   ' the same rows the Account grid listed.
                   Assert.Contains("{Invoice.CustomerNo} = 'TST01' and (({Invoice.Invoiceno} > 0) or ({Invoice.Invoiceno} = -1))", Print.CRW.Text)
                   ' ABCD is expected to be refused as a PNR with exactly one message.
                   Print.ToolStripTextBoxPNR.Text = "ABCD"
                   Print.ToolStripButtonEticket.PerformClick()
                   Assert.Equal({"Please enter a valid PNR!"}, Ui.Messages)
                   ' InvNo is a shared value that PrintInv reads. The list "12,15" becomes an in
                   ' [...] filter, and InvNo is expected to be emptied afterwards so a later print
                   ' does not reuse it.
                   InvNo = "12,15"
                   Print.PrintInv(0)
                   Assert.EndsWith("{Invoice.Invoiceno} in [12,15]", Print.CRW.Text)
                   Assert.Equal("", InvNo)
               End Sub)
    End Sub

    <Fact> Sub NewsOpensAtStartAndFromItsButton()
        Ui.Run(Sub()
                   Dim m = Ui.Start()
                   Try
                       ' News is pressed shut with Button1 first, so the later Visible check
                       ' depends on ToolStripButtonNews showing it again.
                       Assert.True(Global.AmadeusPrices.My.MyProject.Forms.News.Visible)
                       Global.AmadeusPrices.My.MyProject.Forms.News.Button1.PerformClick()
                       m.ToolStripButtonNews.PerformClick()
                       Assert.True(Global.AmadeusPrices.My.MyProject.Forms.News.Visible)
                   Finally
                       ' This main window is separate from the one Ui.Fares shares, so it is
                       ' closed here to keep it from staying open for later tests.
                       m.Close()
                   End Try
               End Sub)
    End Sub
End Class
