''' <summary>
''' Opens the report form from the main window and checks its count grids, its printing and its bar
''' graph against the three seeded films. Grids are read as name|count rows. Printing is checked
''' through text taken from the PDF each print writes. The graph is checked through pixel colours,
''' both in its picture box and in a pdftoppm rendering of its printed PDF. The print dialogs and
''' the graph form are handled by callbacks registered inside the report's callback, before the
''' button that opens each one.
''' </summary>
Public Class ReportTests

    <Fact>
    Public Sub ReportCountsTheFilmsPerGenreRatingSubtitleAndMedia()
        Using program As New Harness(Harness.Films)
            Dim counts As New Dictionary(Of String, List(Of String))
            program.Expect(Of ReportForm)(Sub(report)
                                              ' Each grid is copied into a list while the form is
                                              ' open, because the asserts run after Return has
                                              ' closed it.
                                              For Each grid As String In {"dgGenre", "dgRating", "dgSubTitle", "dgMedia"}
                                                  counts(grid) = Harness.GridRows(Harness.Find(Of DataGrid)(report, grid))
                                              Next
                                              counts("total") = New List(Of String) From {Harness.Find(Of Label)(report, "lblCount").Text}
                                              Harness.Click(report, "btnReturn")
                                          End Sub)
            Harness.Click(program.Main, "btnReport")
            Assert.Equal(16, counts("dgGenre").Count)
            ' Genre rows follow the list's own order, not the counts; Action and Drama each count
            ' one seeded film.
            Assert.Equal({"War|0", "Romance|0", "Humor|0", "Action|1", "Drama|1"}, counts("dgGenre").Take(5))
            Assert.Equal({"*|0", "**|1", "***|1", "****|1", "*****|0", "******|0"}, counts("dgRating"))
            ' Each subtitle counts the films whose media carry it: Dutch and Eng come from title
            ' 1, German from title 3, and None from title 2.
            Assert.Equal({"None|1", "Dutch|1", "Eng|1", "German|1", "French|0", "Swed|0", "Nor|0", "Other|0"}, counts("dgSubTitle"))
            ' Title 1 counts under both DVD and VHS, so the media counts add up to 4 over 3 films.
            ' DVD R is counted separately from DVD.
            Assert.Equal({"Cam|0", "DivX|1", "DVD|1", "SVCD|0", "VCD|0", "VHS|1", "DVD R|1"}, counts("dgMedia"))
            Assert.Equal({"3"}, counts("total"))
        End Using
    End Sub

    <Fact>
    Public Sub ReportIsSetUpPreviewedAndPrintedWithTheDateOrWithout()
        Using program As New Harness(Harness.Films)
            Dim previews As New List(Of String)
            Dim printed As New List(Of String)
            program.Expect(Of ReportForm)(Sub(report)
                                              ' Print setup, preview and both prints are answered
                                              ' inside the report callback, each before the button
                                              ' that opens its dialog.
                                              program.ExpectOK()
                                              Harness.Click(report, "btnPSetup")
                                              program.ExpectPreview(previews)
                                              Harness.Click(report, "btnPPrev")
                                              ' The report is printed twice, with the date box
                                              ' ticked and then unticked, each time against a
                                              ' fresh PDF list.
                                              For Each withDate As Boolean In {True, False}
                                                  Harness.Find(Of CheckBox)(report, "chkDate").Checked = withDate
                                                  Dim before() As String = Harness.Pdfs()
                                                  program.ExpectOK()
                                                  Harness.Click(report, "btnPrint")
                                                  printed.Add(Harness.PrintedText(before))
                                              Next
                                              Harness.Click(report, "btnReturn")
                                          End Sub)
            Harness.Click(program.Main, "btnReport")
            Assert.Equal({"1 pages, landscape False"}, previews)
            Assert.Contains("--++ Report ++--", printed(0))
            ' DateString is Visual Basic's current date text, so the dated print holds today's
            ' date.
            Assert.Contains(DateString, printed(0))
            Assert.Contains("Total : 3", printed(0))
            ' The portrait page holds the last column, the Media counts.
            Assert.Matches("DVD R +:1", printed(0))
            Assert.DoesNotContain(DateString, printed(1))
            Assert.Contains("Total : 3", printed(1))
        End Using
    End Sub

    <Fact>
    Public Sub GraphDrawsABarPerMediaOrGenreAndPrintsIt()
        Using program As New Harness(Harness.Films)
            Dim red As New List(Of Boolean)
            Dim printed As String = Nothing
            Dim redPrinted As Integer
            program.Expect(Of ReportForm)(Sub(report)
                                              program.Expect(Of BarGraph)(Sub(graph)
                                                                              Dim picture As PictureBox = Harness.Find(Of PictureBox)(graph, "picGraph1")
                                                                              ' Media: Cam has no film, DivX one, so only DivX's bar stands.
                                                                              red.Add(CType(picture.Image, Drawing.Bitmap).GetPixel(70, 200) = Drawing.Color.FromArgb(255, 0, 0))
                                                                              red.Add(CType(picture.Image, Drawing.Bitmap).GetPixel(125, 200) = Drawing.Color.FromArgb(255, 0, 0))
                                                                              ' Ticking rbtGenre redraws the same picture box with
                                                                              ' the genre counts, so the same height, y 200, is
                                                                              ' sampled at new x positions.
                                                                              Harness.Find(Of RadioButton)(graph, "rbtGenre").Checked = True
                                                                              ' Genre: War has no film, Action one.
                                                                              red.Add(CType(picture.Image, Drawing.Bitmap).GetPixel(65, 200) = Drawing.Color.FromArgb(255, 0, 0))
                                                                              red.Add(CType(picture.Image, Drawing.Bitmap).GetPixel(135, 200) = Drawing.Color.FromArgb(255, 0, 0))
                                                                              Dim before() As String = Harness.Pdfs()
                                                                              ' No dialog is answered here and no message is
                                                                              ' expected later, so this print runs without either.
                                                                              Harness.Click(graph, "btnPrint")
                                                                              printed = Harness.PrintedFile(before)
                                                                              Harness.Click(graph, "btnReturn")
                                                                          End Sub)
                                              Harness.Click(report, "btnGraph")
                                              Harness.Click(report, "btnReturn")
                                          End Sub)
            Harness.Click(program.Main, "btnReport")
            ' In each view the empty first bar is not red and the one-film second bar is.
            Assert.Equal({False, True, False, True}, red)
            Assert.NotNull(printed)
            Assert.Empty(program.Messages)
            ' The printed page shows the bars: it has red on it.
            Dim page As String = Path.Combine(program.Folder, "graph")
            ' pdftoppm renders the printed page at 20 dpi into graph.png; -singlefile leaves the
            ' page number out of the file name.
            Harness.Run("pdftoppm", "-png -r 20 -singlefile """ & printed & """ """ & page & """")
            Using picture As New Drawing.Bitmap(page & ".png")
                For x As Integer = 0 To picture.Width - 1
                    For y As Integer = 0 To picture.Height - 1
                        Dim pixel As Drawing.Color = picture.GetPixel(x, y)
                        ' A pixel counts as red when its red is high and its green and blue are
                        ' low, which tolerates colour shifts from rendering.
                        If pixel.R > 200 AndAlso pixel.G < 100 AndAlso pixel.B < 100 Then redPrinted += 1
                    Next
                Next
            End Using
            Assert.True(redPrinted > 0, "the printed graph has no bars")
        End Using
    End Sub

End Class
