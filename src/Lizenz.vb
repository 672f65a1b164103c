''' <summary>
''' A small dialog form that takes the icon of Haubtansicht when it loads, opens a fixed web address
''' through OeffneAdresse when its link is clicked, and closes itself from Button1.
''' </summary>
Public Class Lizenz

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Opens the address in the system's default browser.
        Call OeffneAdresse("https://www.flightlog.example")

    End Sub

    Private Sub Label56_Click(sender As Object, e As EventArgs) Handles Label56.Click

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = Haubtansicht.Icon
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
