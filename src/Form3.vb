''' <summary>
''' Handlers hide rather than close, so this form survives to be shown again.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Top bar copies this button's BackColor, so recolouring the button recolours the priority.
    ''' </summary>
    Private Sub Urgent_Click(sender As Object, e As EventArgs) Handles Urgent.Click
        ' Form 2 top color
        Form2.Topbar.BackColor = Urgent.BackColor
        ' close the color panel
        Me.Hide()
    End Sub

    Private Sub Medium_Click(sender As Object, e As EventArgs) Handles Medium.Click
        ' Form 2 top color
        Form2.Topbar.BackColor = Medium.BackColor
        ' close the color panel
        Me.Hide()
    End Sub

    Private Sub Low_Click(sender As Object, e As EventArgs) Handles Low.Click
        ' Form 2 top color
        Form2.Topbar.BackColor = Low.BackColor
        ' close the color panel
        Me.Hide()
    End Sub
End Class
