Public Class PriorityTest

    ''' <summary>
    ''' A click on the panel recolours the reminder's top bar and hides the panel, which can be shown again.
    ''' </summary>
    <Fact>
    Public Sub PickingAPriorityRecoloursTheTopBarAndHidesThePanel()
        Dim forms = Global.Reminder.My.MyProject.Forms
        forms.Form2.Show()
        For Each pick In {"Urgent", "Medium", "Low"}
            forms.Form3.Show()
            Dim button As Button = forms.Form3.Controls(pick)
            button.PerformClick()
            Assert.Equal(button.BackColor, forms.Form2.Topbar.BackColor)
            Assert.False(forms.Form3.Visible)
        Next
    End Sub
End Class
