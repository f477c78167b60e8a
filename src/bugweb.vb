''' <summary>
''' Shows a modal thank-you message whenever this form loads, and waits until the user closes it.
''' </summary>
Public Class bugweb

    Private Sub bugweb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' vbCr splits the text into two lines inside the message box.
        MsgBox("We here at TelmeNia are are very grateful to those who report bugs for us to fix." & vbCr & "We thankyou in advance for this bug and will rectify it and add an update to download soon!")
    End Sub
End Class
