' Exists because of a fault in Mono's RichTextBox: Select(start, length) sets SelectionStart,
' which keeps the previous length, and then SelectionLength; when the old and the new end fall on
' one line and the new end is in the start's column, Mono collapses the selection to empty, and
' SelectionFont then throws NullReferenceException. Clearing the length before taking the new
' one avoids that and changes nothing on Windows. The designers create this box wherever the
' form's code formats a RichTextBox through Select.
Public Class SelectSafeRichTextBox
    Inherits RichTextBox

    Public Overrides Property SelectionLength As Integer
        Get
            Return MyBase.SelectionLength
        End Get
        Set(value As Integer)
            MyBase.SelectionLength = 0
            MyBase.SelectionLength = value
        End Set
    End Property
End Class
