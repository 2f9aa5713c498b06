''' <summary>
''' Main menu that switches between a collapsed state, with only Button1 visible, and an expanded
''' state showing Button2 to Button6. Button2, Button3, Button4 and Button6 call Show on Practices,
''' Maps, Tactics and Settings respectively, while Button5 restores the collapsed state.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button2.Show()
        Button3.Show()
        Button4.Show()
        Button6.Show()
        ' Button1 and Button5 are visible one at a time, so each state offers only the control
        ' that leaves it.
        Button1.Hide()
        Button5.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Button2.Hide()
        Button3.Hide()
        Button4.Hide()
        Button6.Hide()
        Button5.Hide()
        Button1.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Settings.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Tactics.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Maps.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Practices.Show()
    End Sub
End Class
