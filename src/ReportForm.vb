''' <summary>
''' Builds a summary report of the title collection. On load it fills four lookup tables and counts
''' matching rows per media, subtitle, genre and rating by setting DataView filters, then shows each
''' count table in a grid. Make_String lays the same four tables out as fixed-width text columns in
''' strPrint. Preview and print copy that text into stringToPrint, and the PrintPage handler draws
''' it one page at a time, cutting off what fits each time. The load must run before printing, since
''' the count tables are empty until then.
''' </summary>
Public Class ReportForm

    Private dvGenre As New DataView
    ''' <summary>
    ''' Each dt table has two columns, a name and "Items", and is filled once on load. The same
    ''' tables feed both the grids and Make_String.
    ''' </summary>
    Private dtGenre As New DataTable
    Private dtMedia As New DataTable
    Private dvMedia As New DataView
    Private dvSubTitle As New DataView
    Private dtSubtitle As New DataTable
    Private dvRating As New DataView
    Private dtRating As New DataTable
    Private dvTitles2 As New DataView
    ''' <summary>
    ''' Total number of titles, read from dvTitles2 before any filter is set on it.
    ''' </summary>
    Private TitlesCount As Integer
    ''' <summary>
    ''' Starts as the current date, so a date line is printed until chkDate is cleared.
    ''' </summary>
    Private strDate As String = DateString

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub ReportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Paints a horizontal gradient into a fixed 750 by 500 bitmap used as the form background.
        ' The graphics and brush are disposed once drawing is done, while the bitmap stays in use
        ' as BackgroundImage.
        Dim objBit As New System.Drawing.Bitmap(750, 500)
        Dim objGraph As Graphics
        Dim objBrush As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.BlueViolet, Color.LightBlue, Drawing2D.LinearGradientMode.Horizontal)

        objGraph = Graphics.FromImage(objBit)
        objGraph.FillRectangle(objBrush, 0, 0, 750, 500)
        objGraph.Dispose()
        objBrush.Dispose()
        Me.BackgroundImage = objBit

        ' Loads the genre, subtitle and rating lookup tables, plus the media rows that the media
        ' and subtitle counts below are taken from.
        daGenre.Fill(DsReport1.GenreType)
        daSubTitle.Fill(DsReport1.SubTitleType)
        daRating.Fill(DsReport1.RatingType)
        daMedia.Fill(DsMedia1)

        'select values SQL and set to DataViews
        dvGenre.Table = DsReport1.GenreType
        dvSubTitle.Table = DsReport1.SubTitleType
        dvRating.Table = DsReport1.RatingType
        dvMedia.Table = DsMedia1.Media

        Dim y As Integer
        Dim rowMedia, rowSubTitle, rowGenre, rowRating As DataRow
        ' Seven fixed media names; the media loop runs 0 To 6 to match this array's length.
        Dim mediaNames As String() = New String() {"Cam", "DivX", "DVD", "SVCD", "VCD", "VHS", "DVD R"}

        'set dataviews
        dvGenre.Table = DsReport1.GenreType
        ' Counting works on a copy of the titles table. With no RowFilter set yet, Count here is
        ' the full number of titles, which is kept before the genre and rating loops filter this
        ' view.
        dvTitles2.Table = dvTitles.Table.Copy
        TitlesCount = dvTitles2.Count
        lblCount.Text = TitlesCount.ToString

        'Set Datatable headers
        dtMedia.Columns.Add("Media")
        dtMedia.Columns.Add("Items")
        dtSubtitle.Columns.Add("SubTitle")
        dtSubtitle.Columns.Add("Items")
        dtGenre.Columns.Add("Genre")
        dtGenre.Columns.Add("Items")
        dtRating.Columns.Add("Rating")
        dtRating.Columns.Add("Items")

        For y = 0 To 6
            rowMedia = dtMedia.NewRow()
            rowMedia.Item("Media") = mediaNames(y)
            ' Each assignment replaces the previous filter, so Count reflects only the current
            ' name. For example "DVD R" gives the filter Media = 'DVD R'. These fixed names hold
            ' no quotes, so none are escaped.
            dvMedia.RowFilter = "Media =  " & "'" & mediaNames(y) & "'"
            rowMedia.Item("Items") = dvMedia.Count
            BAR(4, y) = dvMedia.Count
            ValueBar(4, y) = mediaNames(y)
            CC(4) = 7
            dtMedia.Rows.Add(rowMedia)
        Next y

        'do until all records added

        For y = 0 To dvSubTitle.Count - 1
            rowSubTitle = dtSubtitle.NewRow()
            rowSubTitle.Item("Subtitle") = dvSubTitle.Item(y)("SubTitleType")
            ' Subtitle counts come from media rows, unlike genre and rating, which count titles. A
            ' single quote in a value is doubled so the expression stays one string literal: a'b
            ' becomes 'a''b'.
            dvMedia.RowFilter = "SubTitle = " & "'" & dvSubTitle.Item(y)("SubTitleType").ToString.Replace("'", "''") & "'"
            rowSubTitle.Item("Items") = dvMedia.Count
            BAR(3, y) = dvMedia.Count
            ValueBar(3, y) = dvSubTitle.Item(y)("SubTitleType").ToString
            CC(3) = dvSubTitle.Count
            dtSubtitle.Rows.Add(rowSubTitle)
        Next y

        'do until all records added
        For y = 0 To dvGenre.Count - 1
            rowGenre = dtGenre.NewRow()
            rowGenre.Item("Genre") = dvGenre.Item(y)("GenreType")
            ' Counts titles whose Genre equals this lookup value, with the same quote doubling as
            ' above.
            dvTitles2.RowFilter = "Genre = " & "'" & dvGenre.Item(y)("GenreType").ToString.Replace("'", "''") & "'"
            rowGenre.Item("Items") = dvTitles2.Count
            BAR(1, y) = dvTitles2.Count
            ValueBar(1, y) = dvGenre.Item(y)("GenreType").ToString
            CC(1) = dvGenre.Count
            dtGenre.Rows.Add(rowGenre)
        Next y

        For y = 0 To dvRating.Count - 1
            rowRating = dtRating.NewRow()
            rowRating.Item("Rating") = dvRating.Item(y)("Rating") 'add to DT
            ' After this loop dvTitles2 is left filtered on the last rating; only TitlesCount,
            ' taken earlier, holds the unfiltered total.
            dvTitles2.RowFilter = "Rating = " & "'" & dvRating.Item(y)("Rating").ToString.Replace("'", "''") & "'" 'filter from DV
            rowRating.Item("Items") = dvTitles2.Count 'add to DT
            BAR(2, y) = dvTitles2.Count
            ValueBar(2, y) = dvRating.Item(y)("Rating").ToString
            CC(2) = dvRating.Count
            dtRating.Rows.Add(rowRating) 'add to DT
        Next y



        ' Binds each count table to its grid, so the grids show exactly the rows Make_String
        ' prints.
        dgGenre.DataSource = dtGenre
        dgMedia.DataSource = dtMedia
        dgSubTitle.DataSource = dtSubtitle
        dgRating.DataSource = dtRating

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Setting DialogResult on a form shown modally closes it and hands OK back to the caller.
        Me.DialogResult = DialogResult.OK 'close window id OK
    End Sub

    Private Sub btnPSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPSetup.Click
        Try
            ' The dialog edits this pSettings object itself, and preview and print assign it to
            ' PrintDocument1. Setup choices therefore carry into both.
            PageSetupDialog1.PageSettings = pSettings
            PageSetupDialog1.ShowDialog()  'show dialog & return to main form ok dialog
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnPPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPPrev.Click
        Make_String() 'call receipt value
        Try
            PrintDocument1.DefaultPageSettings = pSettings
            ' Mono's preview and print dialog leave their own print controller on the document, so
            ' each print and preview starts again from the plain one.
            PrintDocument1.PrintController = New Printing.StandardPrintController
            Make_String()
            ' stringToPrint is the working copy that PrintPage shortens page by page; strPrint
            ' stays whole.
            stringToPrint = strPrint
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Make_String() 'call receipt value
        stringToPrint = strPrint
        Dim rc As DialogResult

        Try
            PrintDocument1.DefaultPageSettings = pSettings
            ' Mono's preview and print dialog leave their own print controller on the document, so
            ' each print and preview starts again from the plain one.
            PrintDocument1.PrintController = New Printing.StandardPrintController
            PrintDialog1.Document = PrintDocument1
            rc = PrintDialog1.ShowDialog()
            ' Printing starts only when the user confirms the print dialog.
            If rc = DialogResult.OK Then
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MessageBox.Show("Error printing." + vbCrLf + ex.ToString)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim cha As Integer
        Dim line As Integer
        Dim r As New System.Drawing.RectangleF()
        Dim s As New System.Drawing.SizeF()
        Dim sf As New StringFormat

        r = New System.Drawing.RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        ' The height is reduced by one line of PrintFont, leaving room below the last line that
        ' fits.
        s = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - PrintFont.GetHeight(e.Graphics))
        sf.Trimming = StringTrimming.Word
        ' Measures with word trimming, so cha is the number of characters that fit on this page,
        ' cut at a word boundary.
        e.Graphics.MeasureString(stringToPrint, PrintFont, s, sf, cha, line)

        Dim toPrint As String = stringToPrint.Substring(0, cha)
        ' Mono draws text on a printer's page, whose VisibleClipBounds are empty, as if its hundredths
        ' of an inch were points, so there the text is scaled back and drawn from the corner, since
        ' the rectangle it is cut at would shrink with it.
        If e.Graphics.VisibleClipBounds.IsEmpty Then
            ' 0.72 is 72 points per inch over 100 hundredths. A left margin of 100 therefore lands
            ' at 72 points, one inch in.
            e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
            e.Graphics.DrawString(toPrint, PrintFont, System.Drawing.Brushes.Black, r.Location, sf)
        Else
            e.Graphics.DrawString(toPrint, PrintFont, System.Drawing.Brushes.Black, r, sf)
        End If

        ' If 1200 of 3000 characters fit, this page draws the first 1200, the remaining 1800
        ' become stringToPrint, and PrintPage runs again for the next page.
        If cha < stringToPrint.Length Then
            stringToPrint = stringToPrint.Substring(cha)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' After the last page the full text is restored, so the same document can be rendered
            ' again, for example from the preview window.
            stringToPrint = strPrint
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds strPrint from the four count tables and the current strDate, so it must run after
    ''' the load has filled them.
    ''' </summary>
    Private Sub Make_String()
        Dim iCntr, iCount, iGenre, iMedia, iSubTitle, iRating As Integer

        ' Concatenating onto Nothing with & treats it as an empty string, so the text starts with
        ' a single line break.
        strPrint = Nothing
        strPrint = strPrint & vbCrLf
        strPrint = strPrint & Space(45) & "--++ Report ++--" & vbCrLf
        strPrint = strPrint & Space(48) & strDate & vbCrLf & vbCrLf & vbCrLf

        ' Each column is 26 characters wide with "|" between columns, matching the 12 + ":" + 13
        ' cell layout used below.
        strPrint = strPrint & "           Genre          |          Rating          |         SubTitle         |           Media          " & vbCrLf
        strPrint = strPrint & "--------------------------+--------------------------+--------------------------+--------------------------" & vbCrLf

        iGenre = dtGenre.Rows.Count
        iRating = dtRating.Rows.Count
        iSubTitle = dtSubtitle.Rows.Count
        iMedia = dtMedia.Rows.Count

        ' iCount ends up as the largest row count of the four tables. Ties assign the same value
        ' twice. For example genre 12, rating 5, subtitle 3 and media 7 give 12 rows.
        If iGenre >= iRating And iGenre >= iSubTitle And iGenre >= iMedia Then
            iCount = iGenre
        End If

        If iRating >= iGenre And iRating >= iSubTitle And iRating >= iMedia Then
            iCount = iRating
        End If

        If iSubTitle >= iGenre And iSubTitle >= iRating And iSubTitle >= iMedia Then
            iCount = iSubTitle
        End If

        If iMedia >= iGenre And iMedia >= iRating And iMedia >= iSubTitle Then
            iCount = iMedia
        End If

        For iCntr = 0 To iCount - 1

            ' A table with fewer rows than iCount gets a blank cell of the same width, so the
            ' columns to its right stay aligned.
            If iCntr > iGenre - 1 Then
                strPrint = strPrint & "            :             |"
            Else
                ' Names are padded to 12 characters and counts to 13. For example DVD gets 9
                ' spaces, and a count of 5 gets 12.
                strPrint = strPrint & dtGenre.Rows(iCntr).Item("Genre") & Space(12 - Len(dtGenre.Rows(iCntr).Item("Genre"))) & ":"
                strPrint = strPrint & dtGenre.Rows(iCntr).Item("Items") & Space(13 - Len(dtGenre.Rows(iCntr).Item("Items"))) & "|"
            End If
            If iCntr > iRating - 1 Then
                strPrint = strPrint & "            :             |"
            Else
                strPrint = strPrint & dtRating.Rows(iCntr).Item("Rating") & Space(12 - Len(dtRating.Rows(iCntr).Item("Rating"))) & ":"
                strPrint = strPrint & dtRating.Rows(iCntr).Item("Items") & Space(13 - Len(dtRating.Rows(iCntr).Item("Items"))) & "|"
            End If
            If iCntr > iSubTitle - 1 Then
                strPrint = strPrint & "            :             |"
            Else
                strPrint = strPrint & dtSubtitle.Rows(iCntr).Item("SubTitle") & Space(12 - Len(dtSubtitle.Rows(iCntr).Item("SubTitle"))) & ":"
                strPrint = strPrint & dtSubtitle.Rows(iCntr).Item("Items") & Space(13 - Len(dtSubtitle.Rows(iCntr).Item("Items"))) & "|"
            End If
            If iCntr > iMedia - 1 Then
                ' The last column ends the line with a line break instead of "|".
                strPrint = strPrint & "            :" & vbCrLf
            Else
                strPrint = strPrint & dtMedia.Rows(iCntr).Item("Media") & Space(12 - Len(dtMedia.Rows(iCntr).Item("Media"))) & ":"
                strPrint = strPrint & dtMedia.Rows(iCntr).Item("Items") & Space(13 - Len(dtMedia.Rows(iCntr).Item("Items"))) & vbCrLf
            End If
        Next iCntr

        strPrint = strPrint & vbCrLf & vbCrLf & vbCrLf
        ' Prints the unfiltered total captured on load.
        strPrint = strPrint & "Total : " & TitlesCount.ToString & vbCrLf
        strPrint = strPrint & "VideoBase 1.6"
    End Sub

    Private Sub btnReturn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.MouseHover
        Me.ToolTip1.SetToolTip(Me.btnReturn, "Return to main form")
    End Sub

    Private Sub btnPSetup_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPSetup.MouseHover
        Me.ToolTip1.SetToolTip(Me.btnPSetup, "Setup printer options")
    End Sub

    Private Sub btnPPrev_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPPrev.MouseHover
        Me.ToolTip1.SetToolTip(Me.btnPPrev, "Have a preview of Report to print")
    End Sub

    Private Sub btnPrint_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.MouseHover
        Me.ToolTip1.SetToolTip(Me.btnPrint, "Print the Report")
    End Sub

    Private Sub lblCount_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCount.MouseHover
        Me.ToolTip1.SetToolTip(Me.lblCount, "Shows the amount of movies in the database")
    End Sub

    Private Sub dgMedia_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgMedia.MouseHover
        Me.ToolTip1.SetToolTip(Me.dgMedia, "Shows the report for Media")
    End Sub

    Private Sub dgSubTitle_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgSubTitle.MouseHover
        Me.ToolTip1.SetToolTip(Me.dgSubTitle, "Shows the report for SubTitle")
    End Sub

    Private Sub dgRating_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgRating.MouseHover
        Me.ToolTip1.SetToolTip(Me.dgRating, "Shows the report for Rating")
    End Sub

    Private Sub dgGenre_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgGenre.MouseHover
        Me.ToolTip1.SetToolTip(Me.dgGenre, "Shows the report for Genre")
    End Sub

    Private Sub chkDate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDate.CheckedChanged
        ' The change shows only on the next preview or print, when Make_String reads strDate
        ' again; the grids are unaffected.
        If chkDate.Checked = True Then
            strDate = DateString
        Else
            strDate = String.Empty
        End If
    End Sub

    Private Sub chkDate_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDate.MouseHover
        Me.ToolTip1.SetToolTip(Me.chkDate, "Check if you want to show the current date on the report")
    End Sub

    Private Sub btnGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGraph.Click
        ' Shows the graph window modally and disposes it once it closes.
        Dim Graph As New BarGraph

        Graph.ShowDialog()
        Graph.Dispose()
    End Sub

End Class
