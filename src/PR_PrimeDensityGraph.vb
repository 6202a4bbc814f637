Public Class PR_PrimeDensityGraph
Inherits Form
End Class
