''' <summary>
''' Form that, on loading, moves to the position held in thisLocation, and closes when Button1 is
''' clicked.
''' </summary>
Public Class News

    Private Sub News_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = thisLocation
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
