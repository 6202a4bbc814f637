''' <summary>
''' The window of PR's Generate Primes button, which stays hidden: it holds nothing yet.
''' </summary>
Public Class PR_GeneratePrimes
    Inherits System.Windows.Forms.Form
End Class
