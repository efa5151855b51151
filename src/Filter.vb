' Lets the user pick which genres, ratings, subtitle types and media formats a filter admits, and
' keeps the choice in shared state: the flag Filterset, the counts cntGenre, cntRating,
' cntSubTitle and cntMedia, and the arrays filGenre, filRating, filSubTitle and filMedia. On load
' the form fills three checked lists from tables in DsTypes1 and adds a fixed list of seven media
' names. It then re-checks the items saved by the last accepted filter. The All and None buttons
' check or clear a whole list, and the hover handlers attach tooltips. btnAccept_Click writes the
' shared state and closes with OK, while btnCancel_Click closes with Cancel and writes nothing.
Partial Class Filter

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub Filter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim s As Integer
        Dim r As Integer
        ' The background is drawn once into an 800 by 500 bitmap, with a brush sized to the client
        ' rectangle, so the blend runs across the form's width at load time. The Graphics and
        ' brush are disposed after drawing, while the bitmap stays in use as the background.
        Dim bmp As New Bitmap(800, 500)
        Dim oLGB As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.BlueViolet, Color.LightBlue, Drawing2D.LinearGradientMode.Horizontal)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.FillRectangle(oLGB, 0, 0, 800, 500)
        g.Dispose()
        oLGB.Dispose()
        Me.BackgroundImage = bmp
        ' The three adapters must fill DsTypes1 before the list loops below read the rows of
        ' GenreType, RatingType and SubTitleType. Each list shows the first column of its table,
        ' in row order.
        Me.daGenre.Fill(Me.DsTypes1)
        Me.daRating.Fill(Me.DsTypes1)
        Me.daSubTitle.Fill(Me.DsTypes1)
        ' A checked chkFilter means the filter is off, so it shows the inverse of Filterset, and
        ' red text marks the off state.
        If Filterset = True Then
            chkFilter.Checked = False
            chkFilter.ForeColor = Color.Black
        Else
            chkFilter.Checked = True
            chkFilter.ForeColor = Color.Red
        End If
        For i = 0 To DsTypes1.GenreType.Count - 1
            clbGenre.Items.Add(DsTypes1.GenreType.Rows(i).Item(0))
        Next
        For s = 0 To DsTypes1.RatingType.Count - 1
            clbRating.Items.Add(DsTypes1.RatingType.Rows(s).Item(0))
        Next
        For r = 0 To DsTypes1.SubTitleType.Count - 1
            clbSubs.Items.Add(DsTypes1.SubTitleType.Rows(r).Item(0))
        Next
        ' Media names are fixed, not loaded. These seven entries set the bounds 0 To 6 used by the
        ' media loops and the count 7 tested in btnAccept_Click, so adding or removing one means
        ' changing all of those.
        clbMedia.Items.Add("Cam")
        clbMedia.Items.Add("DivX")
        clbMedia.Items.Add("DVD")
        clbMedia.Items.Add("SVCD")
        clbMedia.Items.Add("VCD")
        clbMedia.Items.Add("VHS")
        clbMedia.Items.Add("DVD R")
        ' Only btnAccept_Click sets cntGenre, and it refuses an empty genre group, so a positive
        ' value means a filter was accepted before. This one test gates the restore of all four
        ' groups.
        If cntGenre > 0 Then
            For i = 0 To cntGenre - 1
                For s = 0 To DsTypes1.GenreType.Count - 1
                    ' Each saved value is compared with every list item. Items were added in row
                    ' order, so list index s matches table row s. For example, a saved genre equal
                    ' to the third row's text checks item 2, and a saved value no longer in the
                    ' table checks nothing.
                    If clbGenre.Items(s) = filGenre(i) Then
                        clbGenre.SetItemChecked(s, True)
                    End If
                Next
            Next
            For i = 0 To cntRating - 1
                For s = 0 To DsTypes1.RatingType.Count - 1
                    If clbRating.Items(s) = filRating(i) Then
                        clbRating.SetItemChecked(s, True)
                    End If
                Next
            Next
            For i = 0 To cntSubTitle - 1
                For s = 0 To DsTypes1.SubTitleType.Count - 1
                    If clbSubs.Items(s) = filSubTitle(i) Then
                        clbSubs.SetItemChecked(s, True)
                    End If
                Next
            Next
            For i = 0 To cntMedia - 1
                For s = 0 To 6
                    If clbMedia.Items(s) = filMedia(i) Then
                        clbMedia.SetItemChecked(s, True)
                    End If
                Next
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies the checked items of each group into the shared filter counts and arrays, then closes
    ''' with OK. An empty group shows a message and leaves the dialog open and the filter unchanged.
    ''' </summary>
    Private Sub btnAccept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Dim i As Integer
        If chkFilter.Checked = False Then
            ' Every group is checked before any saved filter state changes, so a refused Accept
            ' followed by Cancel leaves the filter as it was.
            If clbGenre.CheckedItems.Count = 0 Then
                MessageBox.Show("No genre's selected, please select at least one!")
                Exit Sub
            End If
            If clbRating.CheckedItems.Count = 0 Then
                MessageBox.Show("No Ratings selected, please select at least one!")
                Exit Sub
            End If
            If clbSubs.CheckedItems.Count = 0 Then
                MessageBox.Show("No SubTitles selected, please select at least one!")
                Exit Sub
            End If
            If clbMedia.CheckedItems.Count = 0 Then
                MessageBox.Show("No Media selected, please select at least one!")
                Exit Sub
            End If
            ' When every item in every group is checked, the filter admits everything, so
            ' Filterset becomes False even though the arrays below are still refreshed. For
            ' example, 5 of 5 genres, all ratings and subtitles, and 7 of 7 media give False,
            ' while leaving one media unchecked gives True.
            If (clbGenre.CheckedItems.Count = DsTypes1.GenreType.Count And clbRating.CheckedItems.Count = DsTypes1.RatingType.Count And clbSubs.CheckedItems.Count = DsTypes1.SubTitleType.Count And clbMedia.CheckedItems.Count = 7) Then
                Filterset = False
            Else
                Filterset = True
            End If
            cntGenre = clbGenre.CheckedItems.Count
            ' ReDim takes the upper bound, so 3 checked genres give indices 0 to 3 and only 0 to 2
            ' are filled. Readers must use cntGenre, not the array length, and the same holds for
            ' the other three arrays.
            ReDim filGenre(cntGenre)
            For i = 0 To cntGenre - 1
                ' Items are stored as text, the form they are compared against when the list is
                ' rebuilt on the next load.
                filGenre(i) = clbGenre.CheckedItems.Item(i).ToString
            Next
            cntRating = clbRating.CheckedItems.Count
            ReDim filRating(cntRating)
            For i = 0 To cntRating - 1
                filRating(i) = clbRating.CheckedItems.Item(i).ToString
            Next
            cntSubTitle = clbSubs.CheckedItems.Count
            ReDim filSubTitle(cntSubTitle)
            For i = 0 To cntSubTitle - 1
                filSubTitle(i) = clbSubs.CheckedItems.Item(i).ToString
            Next
            cntMedia = clbMedia.CheckedItems.Count
            ReDim filMedia(cntMedia)
            For i = 0 To cntMedia - 1
                filMedia(i) = clbMedia.CheckedItems.Item(i).ToString
            Next
        Else
            ' With the filter switched off, the counts and arrays keep their previous values, so
            ' the next load still re-checks the last accepted choice.
            Filterset = False
        End If
        ' Setting DialogResult closes the form when it was shown with ShowDialog, and the caller
        ' sees OK here or Cancel from btnCancel_Click.
        Me.DialogResult = DialogResult.OK
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
    ''' <summary>
    ''' The All and None buttons loop over the table row count, which equals the number of items
    ''' added to each list on load. The media pair uses the fixed range 0 To 6 instead.
    ''' </summary>
    Private Sub btnAllGenre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllGenre.Click
        Dim i As Integer
        For i = 0 To DsTypes1.GenreType.Count - 1
            clbGenre.SetItemChecked(i, True)
        Next
    End Sub
    Private Sub btnNoneGenre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNoneGenre.Click
        Dim i As Integer
        For i = 0 To DsTypes1.GenreType.Count - 1
            clbGenre.SetItemChecked(i, False)
        Next
    End Sub
    Private Sub btnAllRating_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllRating.Click
        Dim i As Integer
        For i = 0 To DsTypes1.RatingType.Count - 1
            clbRating.SetItemChecked(i, True)
        Next
    End Sub
    Private Sub btnNoneRating_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNoneRating.Click
        Dim i As Integer
        For i = 0 To DsTypes1.RatingType.Count - 1
            clbRating.SetItemChecked(i, False)
        Next
    End Sub
    Private Sub btnAllSubs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllSubs.Click
        Dim i As Integer
        For i = 0 To DsTypes1.SubTitleType.Count - 1
            clbSubs.SetItemChecked(i, True)
        Next
    End Sub
    Private Sub btnNoneSubs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNoneSubs.Click
        Dim i As Integer
        For i = 0 To DsTypes1.SubTitleType.Count - 1
            clbSubs.SetItemChecked(i, False)
        Next
    End Sub
    Private Sub btnAllMedia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllMedia.Click
        Dim i As Integer
        For i = 0 To 6
            clbMedia.SetItemChecked(i, True)
        Next
    End Sub
    Private Sub btnNoneMedia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNoneMedia.Click
        Dim i As Integer
        For i = 0 To 6
            clbMedia.SetItemChecked(i, False)
        Next
    End Sub
    ''' <summary>
    ''' Each hover handler registers the same tooltip text for its control again on every hover.
    ''' </summary>
    Private Sub btnAccept_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAccept.MouseHover
        ToolTip1.SetToolTip(btnAccept, "Accept settings and return to main form")
    End Sub
    Private Sub btnCancel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseHover
        ToolTip1.SetToolTip(btnCancel, "Ignore settings and return to main form")
    End Sub
    Private Sub btnAllGenre_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllGenre.MouseHover
        ToolTip1.SetToolTip(btnAllGenre, "Select all Genre's")
    End Sub
    Private Sub btnNoneGenre_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNoneGenre.MouseHover
        ToolTip1.SetToolTip(btnNoneGenre, "Unselect all Genre's")
    End Sub
    Private Sub btnAllMedia_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllMedia.MouseHover
        ToolTip1.SetToolTip(btnAllMedia, "Select all Media")
    End Sub
    Private Sub btnAllRating_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllRating.MouseHover
        ToolTip1.SetToolTip(btnAllRating, "Select all Ratings")
    End Sub
    Private Sub btnNoneRating_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNoneRating.MouseHover
        ToolTip1.SetToolTip(btnNoneRating, "Unselect all Ratings")
    End Sub
    Private Sub btnNoneMedia_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNoneMedia.MouseHover
        ToolTip1.SetToolTip(btnNoneMedia, "Unselect all Media")
    End Sub
    Private Sub btnAllSubs_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllSubs.MouseHover
        ToolTip1.SetToolTip(btnAllSubs, "Select all Subtitles")
    End Sub
    Private Sub btnNoneSubs_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNoneSubs.MouseHover
        ToolTip1.SetToolTip(btnNoneSubs, "Unselect all Subtitles")
    End Sub
    Private Sub clbGenre_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbGenre.MouseHover
        ToolTip1.SetToolTip(clbGenre, "Select Genre's for filter by left-click")
    End Sub
    Private Sub clbRating_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbRating.MouseHover
        ToolTip1.SetToolTip(clbRating, "Select Ratings for filter by left-click")
    End Sub
    Private Sub clbMedia_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbMedia.MouseHover
        ToolTip1.SetToolTip(clbMedia, "Select Media for filter by left-click")
    End Sub
    Private Sub clbSubs_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbSubs.MouseHover
        ToolTip1.SetToolTip(clbSubs, "Select Subtitles for filter by left-click")
    End Sub
    ''' <summary>
    ''' The tooltip describes a checked box as filter off, matching how the load handler and
    ''' btnAccept_Click treat chkFilter.
    ''' </summary>
    Private Sub chkFilter_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFilter.MouseHover
        ToolTip1.SetToolTip(chkFilter, "Check if you want to set the filter off")
    End Sub

End Class
