''' <summary>
''' MDI host window: loading selects the first entry of each toolbar combo box, opens a maximized
''' Fares child and shows News, while toolbar buttons open more Fares children or bring forward the
''' single report and news windows, and F9 prices in the active Fares child.
''' </summary>
Public Class MDIParent1

    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each combo box needs at least one item, or setting index 0 throws.
        ToolStripComboBoxCRS.SelectedIndex = 0
        ToolStripComboBoxOffice.SelectedIndex = 0
        ToolStripComboBoxCUR.SelectedIndex = 0
        ToolStripButtonFares.PerformClick()
        News.Show()
    End Sub

    Private Sub ToolStripButtonFares_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFares.Click
        ' A new form is made per click, so repeated clicks open several Fares windows side by
        ' side.
        Dim FaresChild As New Fares
        FaresChild.MdiParent = Me
        FaresChild.WindowState = FormWindowState.Maximized
        FaresChild.Show()
    End Sub

    Private Sub ToolStripButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPrint.Click
        ReportFrm.MdiParent = Me
        ReportFrm.Show()
        ReportFrm.Activate()
    End Sub

    Private Sub ToolStripButtonNews_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNews.Click
        News.Show()
        News.Activate()
    End Sub

    ' F9 searches in the active Fares window.
    Private Sub MDIParent1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F9 AndAlso TypeOf Me.ActiveMdiChild Is Fares Then
            CType(Me.ActiveMdiChild, Fares).getPrice()
        End If
    End Sub
End Class
