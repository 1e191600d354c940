<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportFrm))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBoxPNR = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonEticket = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonBalance = New System.Windows.Forms.ToolStripButton
        Me.CRW = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.eticket_uk1 = New AmadeusPrices.eticket_uk
        Me.balance1 = New AmadeusPrices.Balance
        Me.invoice1 = New AmadeusPrices.Invoice
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripTextBoxPNR, Me.ToolStripSeparator1, Me.ToolStripButtonEticket, Me.ToolStripSeparator3, Me.ToolStripButtonBalance})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(804, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(47, 22)
        Me.ToolStripLabel1.Text = "PNR No:"
        '
        'ToolStripTextBoxPNR
        '
        Me.ToolStripTextBoxPNR.Name = "ToolStripTextBoxPNR"
        Me.ToolStripTextBoxPNR.Size = New System.Drawing.Size(70, 25)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonEticket
        '
        Me.ToolStripButtonEticket.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonEticket.Image = CType(resources.GetObject("ToolStripButtonEticket.Image"), System.Drawing.Image)
        Me.ToolStripButtonEticket.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEticket.Name = "ToolStripButtonEticket"
        Me.ToolStripButtonEticket.Size = New System.Drawing.Size(47, 22)
        Me.ToolStripButtonEticket.Text = "E-ticket"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonBalance
        '
        Me.ToolStripButtonBalance.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonBalance.Image = CType(resources.GetObject("ToolStripButtonBalance.Image"), System.Drawing.Image)
        Me.ToolStripButtonBalance.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBalance.Name = "ToolStripButtonBalance"
        Me.ToolStripButtonBalance.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripButtonBalance.Text = "Balance"
        '
        'CRW
        '
        Me.CRW.ActiveViewIndex = -1
        Me.CRW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CRW.DisplayGroupTree = False
        Me.CRW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CRW.Location = New System.Drawing.Point(0, 25)
        Me.CRW.Name = "CRW"
        Me.CRW.SelectionFormula = ""
        Me.CRW.ShowGroupTreeButton = False
        Me.CRW.Size = New System.Drawing.Size(804, 560)
        Me.CRW.TabIndex = 1
        Me.CRW.ViewTimeSelectionFormula = ""
        '
        'eticket_uk1
        '
        Me.eticket_uk1.FileName = "rassdk://C:\FlightPrices\AmadeusPrices\AmadeusPrices\eticket-uk.rpt"
        '
        'balance1
        '
        Me.balance1.FileName = "rassdk://C:\FlightPrices\AmadeusPrices\AmadeusPrices\Balance.rpt"
        '
        'invoice1
        '
        Me.invoice1.FileName = "rassdk://C:\FlightPrices\AmadeusPrices\AmadeusPrices\Invoice.rpt"
        '
        'ReportFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 585)
        Me.Controls.Add(Me.CRW)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportFrm"
        Me.Text = "Print"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents invoice1 As AmadeusPrices.Invoice
    Friend WithEvents balance1 As AmadeusPrices.Balance
    Friend WithEvents eticket_uk1 As AmadeusPrices.eticket_uk
    Friend WithEvents ToolStripButtonEticket As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonBalance As System.Windows.Forms.ToolStripButton
    Friend WithEvents CRW As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents ToolStripTextBoxPNR As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
End Class
