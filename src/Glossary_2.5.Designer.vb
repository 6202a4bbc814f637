Partial Class Glossary_2
    Inherits System.Windows.Forms.Form

End Class
