''' <summary>
''' Prints the lines of a text stream page by page in a fixed-width font, as many lines to a page
''' as fit between the margins.
''' </summary>
Public Class TextFilePrintDocument
    Inherits System.Drawing.Printing.PrintDocument

    Private ReadOnly StreamToPrint As System.IO.StreamReader
    Private ReadOnly PrintFont As New Font("Courier New", 9)

    Public Sub New(ByVal StreamToPrint As System.IO.StreamReader)
        MyBase.New()
        Me.StreamToPrint = StreamToPrint
    End Sub

    Protected Overrides Sub OnPrintPage(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        Dim LineHeight As Single = PrintFont.GetHeight(e.Graphics)
        Dim LinesPerPage As Integer = Math.Max(1, CInt(Fix(e.MarginBounds.Height / LineHeight)))
        Dim Count As Integer = 0
        Dim Line As String = Nothing
        Do While Count < LinesPerPage
            Line = StreamToPrint.ReadLine()
            If Line Is Nothing Then Exit Do
            e.Graphics.DrawString(Line, PrintFont, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + Count * LineHeight, New StringFormat())
            Count += 1
        Loop
        e.HasMorePages = Line IsNot Nothing AndAlso StreamToPrint.Peek() >= 0
    End Sub

End Class
