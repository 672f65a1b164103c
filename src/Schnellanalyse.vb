Public Class Schnellanalyse

    Private Sub Schnellanalyse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Analyse schließt das Fenster nach jedem Bericht, darum füllt es sich beim Laden selbst
        SchnellanalyseDurchführen()
    End Sub

End Class
