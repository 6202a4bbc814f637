Public Class NT_DivisibilityHigher
Inherits Form
End Class
