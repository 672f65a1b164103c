Public Class Schnellanalyse

End Class
