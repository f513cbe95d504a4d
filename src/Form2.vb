''' <summary>
''' The reminder. Its top bar shows the priority chosen on the priority panel (Form3).
''' </summary>
Public Class Form2

    Private Sub Topbar_Click(sender As Object, e As EventArgs) Handles Topbar.Click
        ' open the color panel
        Form3.Show()
    End Sub
End Class
