Partial Public Class Glossary_1
    Inherits System.Windows.Forms.Form

End Class
