Public Class webber
    ''' <summary>
    ''' 1 once the window has loaded, so Form1's Updates > Check closes it and opens a fresh one.
    ''' </summary>
    Public loaded As Integer

    Private Sub webber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loaded = 1
    End Sub
End Class
