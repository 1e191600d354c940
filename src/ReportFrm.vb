' Shows Crystal Reports in the CRW viewer for a customer balance, invoices and e-tickets. Each
' path points the report's first data source connection at the same SQL Server database, sets a
' record selection formula, then hands the report to the viewer. The balance formula uses
' AMOfficeID and the invoice formula can use InvNo, both kept outside this class. PrintInv clears
' InvNo after use. The e-ticket toolbar button checks the PNR length before calling PrintETicket.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Windows.Forms
Public Class ReportFrm

    ''' <summary>
    ''' Loads the balance and invoice reports when the form opens, so the balance button's IsLoaded
    ''' check can pass. A failure only shows a message box.
    ''' </summary>
    Private Sub ReportFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.balance1.Load()
            Me.invoice1.Load()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.eticket_uk1.DataSourceConnections.Item(0).SetConnection("203.0.113.10\SQLEXPRESS", "SuitCaseMain", "<db-user>", "<db-password>")
        Me.CRW.ReportSource = Me.eticket_uk1

    End Sub

    Private Sub ToolStripButtonBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBalance.Click

        Me.Cursor = Cursors.WaitCursor
        Me.balance1.DataSourceConnections.Item(0).SetConnection("203.0.113.10\SQLEXPRESS", "SuitCaseMain", "<db-user>", "<db-password>")
        ' Doubling single quotes keeps the office ID inside the string literal. The formula picks
        ' invoice numbers above zero or exactly -1, where the travel record is unfiled or dated
        ' before 1920.
        Me.balance1.DataDefinition.RecordSelectionFormula = "{Invoice.CustomerNo} = '" & Replace(AMOfficeID, "'", "''") & "' and (({Invoice.Invoiceno} > 0) or ({Invoice.Invoiceno} = -1)) and ((isnull({Travel.Filed})) or {Travel.Filed} < Date (1920, 01, 01))"

        ' If loading failed at form open, the viewer keeps whatever report it showed before.
        If Me.balance1.IsLoaded Then
            Me.CRW.ReportSource = Me.balance1
        End If
        Me.Cursor = Cursors.Default

        Exit Sub

    End Sub
    Public Sub PrintInv(ByVal InvoiceNo As Integer)
        Me.Cursor = Cursors.WaitCursor
        Try
            ' An error from this first load is ignored. The retry below is the one that reports an
            ' error.
            Me.invoice1.Load()
        Catch ex As Exception
        End Try
        Try
            If Me.invoice1.IsLoaded Then
            Else
                Me.invoice1.Load()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Me.invoice1.DataSourceConnections.Item(0).SetConnection("203.0.113.10\SQLEXPRESS", "SuitCaseMain", "<db-user>", "<db-password>")
        ' A positive number selects one invoice. Zero or a negative number uses InvNo as a list,
        ' so InvNo "12,15" gives {Invoice.Invoiceno} in [12,15].
        If InvoiceNo > 0 Then
            Me.invoice1.DataDefinition.RecordSelectionFormula = "{Invoice.Invoiceno} = " & InvoiceNo
        Else
            Me.invoice1.DataDefinition.RecordSelectionFormula = "{Invoice.Invoiceno} in [" & InvNo & "]"
        End If

        ' Clearing InvNo stops a later call from reusing the same list.
        InvNo = ""
        Me.CRW.ReportSource = Me.invoice1
        Me.Cursor = Cursors.Default

    End Sub
    Public Sub PrintETicket(ByVal PnrNo As String)
        Me.Cursor = Cursors.WaitCursor
        Try
            Me.eticket_uk1.Load()
        Catch ex As Exception
        End Try
        Try
            If Me.eticket_uk1.IsLoaded Then
            Else
                Me.eticket_uk1.Load()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Me.eticket_uk1.DataSourceConnections.Item(0).SetConnection("203.0.113.10\SQLEXPRESS", "SuitCaseMain", "<db-user>", "<db-password>")
        ' Selects only type 'E' tickets for the given PNR.
        Me.eticket_uk1.DataDefinition.RecordSelectionFormula = "{Ticket.PNRno} = '" & Replace(PnrNo, "'", "''") & "' and {Ticket.Type} = 'E'"
        Me.CRW.ReportSource = Me.eticket_uk1
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ToolStripButtonEticket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEticket.Click

        ' Only 5 or 6 characters are accepted. "ABC12" passes, while "ABCD" is refused and focus
        ' goes back to the box.
        If Len(Me.ToolStripTextBoxPNR.Text) > 6 Or Len(Me.ToolStripTextBoxPNR.Text) < 5 Then
            MsgBox("Please enter a valid PNR!")
            Me.ToolStripTextBoxPNR.Focus()
            Exit Sub
        End If
        Me.PrintETicket(Me.ToolStripTextBoxPNR.Text)

    End Sub

End Class
