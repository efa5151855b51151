''' <summary>
''' Prints the main title list through the File menu and checks the output by reading text from the
''' PDF each print produces. A list of PDFs is taken before each print and passed to PrintedText.
''' Dialogs are answered with ExpectOK, whose optional callback can change a dialog first, and
''' ExpectPreview collects what the preview reports.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub TheTitleListIsSetUpPreviewedAndPrintedAsFixedWidthText()
        Using program As New Harness(Harness.Films)
            ' On the default portrait page each film's line is printed whole, up to its Item's count.
            Dim portrait() As String = Harness.Pdfs()
            program.ExpectOK()
            program.Menu("File", "Print")
            Assert.Contains("DVD R:German:3", Harness.PrintedText(portrait))

            program.ExpectOK(Sub(setup)
                                 ' Searches nested controls through AllControls. The & is removed
                                 ' because it marks the access key in the caption text.
                                 For Each choice As RadioButton In AllControls(setup).OfType(Of RadioButton)()
                                     If choice.Text.Replace("&", "") = "Landscape" Then choice.Checked = True
                                 Next
                             End Sub)
            program.Menu("File", "Print Setup")
            Dim pages As New List(Of String)
            program.ExpectPreview(pages)
            program.Menu("File", "Print Preview")
            Assert.Equal({"1 pages, landscape True"}, pages)

            Dim before() As String = Harness.Pdfs()
            program.ExpectOK()
            program.Menu("File", "Print")
            Dim printed As String = Harness.PrintedText(before)
            Assert.Empty(program.Messages)
            Assert.Contains("3 :Night Train", printed)
            Assert.Contains("Total count movies : 3", printed)
            ' The columns line up: the ":" before Media stands at one place on each film's line.
            Dim mediaColumn = From line In printed.Split(ChrW(10)) Where Text.RegularExpressions.Regex.IsMatch(line, "^ *\d+ :") _
                              Select line.IndexOf(":"c, line.IndexOf(":"c, line.IndexOf(":"c, line.IndexOf(":"c) + 1) + 1) + 1)
            Assert.Equal(3, mediaColumn.Count())
            Assert.Single(mediaColumn.Distinct())
        End Using
    End Sub

    ''' <summary>
    ''' Lists every descendant depth-first, each control followed by its own children.
    ''' </summary>
    Friend Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(child) {child}.Concat(AllControls(child)))
    End Function

End Class
