<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripComboBoxCRS = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBoxOffice = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBoxCUR = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripButtonFares = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonNews = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.TsB = New System.Windows.Forms.ToolStripProgressBar
        Me.TsT = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBoxCRS, Me.ToolStripComboBoxOffice, Me.ToolStripComboBoxCUR, Me.ToolStripButtonFares, Me.ToolStripButtonPrint, Me.ToolStripButtonNews})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'ToolStripComboBoxCRS
        '
        Me.ToolStripComboBoxCRS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBoxCRS.Items.AddRange(New Object() {"AMADEUS", "SABRE", "WORLDSPAN"})
        Me.ToolStripComboBoxCRS.Name = "ToolStripComboBoxCRS"
        Me.ToolStripComboBoxCRS.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripComboBoxOffice
        '
        Me.ToolStripComboBoxOffice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBoxOffice.Items.AddRange(New Object() {"OBSAVIO", "DANE"})
        Me.ToolStripComboBoxOffice.Name = "ToolStripComboBoxOffice"
        Me.ToolStripComboBoxOffice.Size = New System.Drawing.Size(90, 25)
        '
        'ToolStripComboBoxCUR
        '
        Me.ToolStripComboBoxCUR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBoxCUR.Items.AddRange(New Object() {"DEFAULT", "DKK", "EUR", "USD", "GBP", "SEK", "NOK"})
        Me.ToolStripComboBoxCUR.Name = "ToolStripComboBoxCUR"
        Me.ToolStripComboBoxCUR.Size = New System.Drawing.Size(80, 25)
        '
        'ToolStripButtonFares
        '
        Me.ToolStripButtonFares.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonFares.Name = "ToolStripButtonFares"
        Me.ToolStripButtonFares.Text = "Fares"
        '
        'ToolStripButtonPrint
        '
        Me.ToolStripButtonPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonPrint.Name = "ToolStripButtonPrint"
        Me.ToolStripButtonPrint.Text = "Print"
        '
        'ToolStripButtonNews
        '
        Me.ToolStripButtonNews.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonNews.Name = "ToolStripButtonNews"
        Me.ToolStripButtonNews.Text = "News"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsB, Me.TsT})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 578)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 22)
        Me.StatusStrip1.TabIndex = 1
        '
        'TsB
        '
        Me.TsB.Name = "TsB"
        Me.TsB.Size = New System.Drawing.Size(100, 16)
        '
        'TsT
        '
        Me.TsT.Name = "TsT"
        Me.TsT.Size = New System.Drawing.Size(22, 17)
        Me.TsT.Text = "OK"
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "MDIParent1"
        Me.Text = "AmadeusPrices"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripComboBoxCRS As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBoxOffice As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBoxCUR As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButtonFares As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonNews As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TsB As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents TsT As System.Windows.Forms.ToolStripStatusLabel
End Class
