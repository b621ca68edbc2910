Public Class PreviewTests

	' The Print Preview click, as the window joins it: C:\mine.txt in the working directory,
	' laid out on the default printer's pages, or on a strip of paper that holds one line.
	<Theory>
	<InlineData(3, 1, False)>
	<InlineData(130, 3, False)>
	<InlineData(2, 2, True)>
	Public Sub PrintPreviewLaysTheFileOutPageAfterPage(lineCount As Integer, pageCount As Integer, oneLinePages As Boolean)
		Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
		Directory.CreateDirectory(dir)
		Directory.SetCurrentDirectory(dir)
		File.WriteAllLines("C:\mine.txt", Enumerable.Range(1, lineCount).Select(Function(i) "Line " & i))
		Using form As New Preview()
			form.Show()
			CType(form.Controls.Find("PrintPreview", True)(0), Button).PerformClick()
			Dim document = CType(form.Controls.Find("PPreview", True)(0), PrintPreviewControl).Document
			If oneLinePages Then document.DefaultPageSettings.PaperSize = New PaperSize("Strip", 850, 210)
			Dim controller As New PreviewPrintController()
			document.PrintController = controller
			document.Print()
			Dim pages = controller.GetPreviewPageInfo()
			Assert.Equal(pageCount, pages.Length)
			' Once laid out, the file is free to be changed while the window stays open.
			File.AppendAllText("C:\mine.txt", "")
		End Using
		Directory.Delete(dir, True)
	End Sub

End Class
