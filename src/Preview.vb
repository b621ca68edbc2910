Imports System.IO
Imports System.Drawing.Printing
Public Class Preview

	<STAThread()> _
	Public Shared Sub Main()
		Application.Run(New Preview())
	End Sub

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Private streamToPrint As StreamReader
	Private printFont As Font

	Private Sub PrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreview.Click
		Try
			streamToPrint = New StreamReader("C:\mine.txt")
			If Not (printFont Is Nothing) Then printFont.Dispose()
			printFont = New Font("Arial", 10)
			' Stream and font must be set before this, since invalidating the preview makes it
			' lay out the pages again, which reads both.
			PPreview.Document = PrintDocument1
			PPreview.InvalidatePreview()
		Catch ex As Exception
			MessageBox.Show(ex.Message)
		End Try
	End Sub

	Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
		Dim linesPerPage As Single = 0
		Dim yPos As Single = 0
		Dim count As Integer = 0
		Dim leftMargin As Single = e.MarginBounds.Left
		Dim topMargin As Single = e.MarginBounds.Top
		Dim line As String = Nothing

		' Calculate the number of lines per page.
		linesPerPage = e.MarginBounds.Height / _
		   printFont.GetHeight(e.Graphics)

		' Print each line of the file.
		While count < linesPerPage
			line = streamToPrint.ReadLine()
			If line Is Nothing Then
				Exit While
			End If
			' Lines stack down from the top margin by font height, e.g. height 16 and count 3
			' gives top + 48.
			yPos = topMargin + (count * printFont.GetHeight(e.Graphics))
			e.Graphics.DrawString(line, printFont, Brushes.Black, _
			leftMargin, yPos, New StringFormat())
			count += 1
		End While

		' If more lines exist, print another page.
		If streamToPrint.Peek() <> -1 Then
			' The page filled before the file ended; the next call reads on from the same
			' reader.
			e.HasMorePages = True
		Else
			e.HasMorePages = False
			streamToPrint.Close()
		End If
	End Sub

End Class
