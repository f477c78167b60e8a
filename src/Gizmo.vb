Public Class Gizmo

    ' Each button names its slot and starts Form1's timer, whose tick copies TextBox1 into that
    ' slot. The window stays open, because the tick reads TextBox1 from it.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.gizmoSlot = 1
        Form1.Timer1.Start()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.gizmoSlot = 2
        Form1.Timer1.Start()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form1.gizmoSlot = 3
        Form1.Timer1.Start()
    End Sub
End Class
