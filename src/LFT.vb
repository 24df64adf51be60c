''' <summary>
''' Title screen whose button opens the Home menu and hides itself.
''' </summary>
Public Class LFT
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Home.Show()
        Me.Hide()
    End Sub
End Class
