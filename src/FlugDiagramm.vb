''' <summary>
''' Chart window tied to the main window's replay: on load it fills its labels from the current
''' record, and its three buttons click the main window's play, pause and stop buttons.
''' </summary>
Public Class FlugDiagramm

    Private Sub FlugDiagramm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without this call, the labels stay empty until each value next changes.
        Haubtansicht.LiveFensterFuellen()
    End Sub

    ' Play, Pause und Stop tun dasselbe wie die Werkzeugleiste des Hauptfensters (Buttons 3, 5, 4)
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Haubtansicht.ToolStripButton3.PerformClick()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Haubtansicht.ToolStripButton5.PerformClick()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Haubtansicht.ToolStripButton4.PerformClick()
    End Sub

End Class
