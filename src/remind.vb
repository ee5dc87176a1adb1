Public Class remind

    Private Sub OrderButton_Click(sender As Object, e As EventArgs) Handles OrderButton.Click
        'OPENS THE ORDERING PAGE
        Form1.OrderToolStripMenuItem.PerformClick()
    End Sub
End Class
