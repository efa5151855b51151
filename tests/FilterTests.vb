''' <summary>
''' Exercises the Filter dialog that btnFilter opens. Each test queues its handling of the dialog
''' before the click. That handling sets the check box and the genre, rating, subtitle and media
''' lists, then presses Accept or Cancel. The test then checks the main window's grid, count label
''' and filter label. A second opening shows what the dialog kept from the first.
''' </summary>
Public Class FilterTests

    ''' <summary>
    ''' Sets each item's check to whether its text is among items, so earlier checks do not matter.
    ''' When no items are given, every box is cleared.
    ''' </summary>
    Private Shared Sub CheckOnly(ByVal list As CheckedListBox, ByVal ParamArray items() As String)
        For i As Integer = 0 To list.Items.Count - 1
            list.SetItemChecked(i, items.Contains(CStr(list.Items(i))))
        Next
    End Sub

    <Fact>
    Public Sub AcceptShowsTheMatchingTitlesAndNoFilterShowsAllAgain()
        Using program As New Harness(Harness.Films)
            program.Expect(Of Form)(Sub(form)
                                          ' Clearing chkFilter makes Accept apply the lists.
                                          ' Checking it, as the second round does, shows every
                                          ' title again.
                                          Harness.Find(Of CheckBox)(form, "chkFilter").Checked = False
                                          CheckOnly(Harness.Find(Of CheckedListBox)(form, "clbGenre"), "Drama", "Action", "Thriller")
                                          Harness.Click(form, "btnAllRating")
                                          Harness.Click(form, "btnAllSubs")
                                          ' Night Train's only medium is DVD R, which must not
                                          ' match DVD, so that title is left out.
                                          CheckOnly(Harness.Find(Of CheckedListBox)(form, "clbMedia"), "DVD", "DivX")
                                          Harness.Click(form, "btnAccept")
                                      End Sub, "Filter")
            Harness.Click(program.Main, "btnFilter")
            Assert.Equal({"1|The Long Night|Drama|***", "2|Sea Wolves|Action|**"}, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")))
            Assert.Equal("2", Harness.Find(Of Label)(program.Main, "lblCountPrint").Text)
            Assert.Equal("Filter is set", Harness.Find(Of Label)(program.Main, "lblFilter").Text)

            Dim kept As Integer
            program.Expect(Of Form)(Sub(form)
                                          ' This is read before anything changes, because the
                                          ' dialog must open with the two media accepted last
                                          ' time.
                                          kept = Harness.Find(Of CheckedListBox)(form, "clbMedia").CheckedItems.Count
                                          Harness.Find(Of CheckBox)(form, "chkFilter").Checked = True
                                          Harness.Click(form, "btnAccept")
                                      End Sub, "Filter")
            Harness.Click(program.Main, "btnFilter")
            Assert.Equal(2, kept)
            Assert.Equal(3, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")).Count)
            Assert.Equal("Filter not set", Harness.Find(Of Label)(program.Main, "lblFilter").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AcceptRefusesAGroupWithNothingSelected()
        Using program As New Harness(Harness.Films)
            program.Expect(Of Form)(Sub(form)
                                          Harness.Find(Of CheckBox)(form, "chkFilter").Checked = False
                                          ' Accept names the first empty group in this order. Each
                                          ' round therefore fills the group just reported, and
                                          ' queues the message box before the Accept that shows
                                          ' it.
                                          For Each group As String In {"Genre", "Rating", "Subs", "Media"}
                                              program.ExpectMessage()
                                              Harness.Click(form, "btnAccept")
                                              Harness.Click(form, "btnAll" & group)
                                          Next
                                          ' With all four groups filled, emptying SubTitles alone
                                          ' must be refused again, and the dialog stays open.
                                          Harness.Click(form, "btnNoneSubs")
                                          program.ExpectMessage()
                                          Harness.Click(form, "btnAccept")
                                          Assert.True(form.Visible)
                                          Harness.Click(form, "btnCancel")
                                      End Sub, "Filter")
            Harness.Click(program.Main, "btnFilter")
            Assert.Equal({"No genre's selected, please select at least one!", "No Ratings selected, please select at least one!", _
                          "No SubTitles selected, please select at least one!", "No Media selected, please select at least one!", _
                          "No SubTitles selected, please select at least one!"}, program.Messages)
            ' No refused Accept changed the grid, so all three titles stay shown.
            Assert.Equal(3, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")).Count)
            ' The refused Accepts saved nothing: the filter opens again as never set.
            Dim reopened As String = Nothing
            program.Expect(Of Form)(Sub(form)
                                          ' Records the check box and the number of checked genres
                                          ' as one text.
                                          reopened = Harness.Find(Of CheckBox)(form, "chkFilter").Checked & "|" & Harness.Find(Of CheckedListBox)(form, "clbGenre").CheckedItems.Count
                                          Harness.Click(form, "btnCancel")
                                      End Sub, "Filter")
            Harness.Click(program.Main, "btnFilter")
            Assert.Equal("True|0", reopened)
        End Using
    End Sub

End Class
