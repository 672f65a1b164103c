Public Class FlugDiagramm

End Class
