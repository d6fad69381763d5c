''' <summary>
''' Each of the three buttons passes a fixed URI to Process.Start, so the system's registered
''' handler for that scheme opens it: one connects to a game server, two open web pages. The picture
''' box and text box handlers run no code.
''' </summary>
Public Class RenvoRix

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Process.Start("fivem://connect/203.0.113.10:30125")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Process.Start("https://discord.io/exampleserver")

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Process.Start("https://twitch.tv/examplechannel")
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
