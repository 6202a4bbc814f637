Imports System.IO

Public Class PrintTests
    ''' <summary>
    ''' With the PDF queue of stubs/printer.sh as the default printer, Print sends the shown
    ''' window to it and a new PDF appears in ~/PDF.
    ''' </summary>
    <Fact>
    Public Sub PrintSendsTheShownWindowToThePrinter()
        Dim folder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim before As Integer = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Length, 0)
        Using table As New PDF_ConversionTable
            table.Show()
            Application.DoEvents()
            zF.Print(table)
        End Using
        Dim found As FileInfo = Nothing
        For wait As Integer = 1 To 60
            Threading.Thread.Sleep(500)
            If Directory.Exists(folder) AndAlso Directory.GetFiles(folder, "*.pdf").Length > before Then
                found = New DirectoryInfo(folder).GetFiles("*.pdf").OrderBy(Function(f) f.LastWriteTime).Last()
                If found.Length > 0 Then Exit For
            End If
        Next
        Assert.NotNull(found)
        Assert.True(found.Length > 1000)
    End Sub
End Class
