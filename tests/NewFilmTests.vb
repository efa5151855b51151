''' <summary>
''' Tests the new-film form that opens from the main window's New Film and Edit buttons. It covers
''' entering a film with its media formats, the checks that refuse incomplete entries, Clear, Next
''' for adding several films in a row, and editing an existing film. Fill ticks one format and fills
''' that format's subtitle and item boxes, found by adding the format name to fixed prefixes. Genre
''' and rating are always Humor and **. Each test registers its form work as a callback before the
''' click that opens the form, then checks the main grids, the count label, the messages or the
''' database after Update.
''' </summary>
Public Class NewFilmTests

    ''' <summary>
    ''' Sets the title plus the fixed genre and rating, then ticks chk for the format and fills
    ''' cmbSub and cmbItem for the same format. It clears nothing, so boxes from an earlier call
    ''' stay set.
    ''' </summary>
    Private Shared Sub Fill(ByVal form As newFilm, ByVal title As String, ByVal format As String, ByVal subTitle As String, ByVal items As String)
        Harness.Find(Of TextBox)(form, "txtTitle").Text = title
        Harness.Find(Of ComboBox)(form, "cmbGenre").Text = "Humor"
        Harness.Find(Of ComboBox)(form, "cmbRating").Text = "**"
        Harness.Find(Of CheckBox)(form, "chk" & format).Checked = True
        Harness.Find(Of ComboBox)(form, "cmbSub" & format).Text = subTitle
        Harness.Find(Of ComboBox)(form, "cmbItem" & format).Text = items
    End Sub

    <Fact>
    Public Sub ReadyAddsTheFilmWithTheFormatsTickedAtThatMoment()
        Using program As New Harness(Harness.Films)
            program.Expect(Of newFilm)(Sub(form)
                                           ' A refused Ready, after VCD passed its check, then another format.
                                           Fill(form, "Quiet Harbour", "VCD", "Eng", "1")
                                           ' VHS is ticked with no subtitle or items, so Ready is
                                           ' refused with the VHS message even though VCD is
                                           ' complete.
                                           Harness.Find(Of CheckBox)(form, "chkVHS").Checked = True
                                           program.ExpectMessage()
                                           Harness.Click(form, "btnReady")
                                           ' Clear blanks the form, so the refill carries only
                                           ' DVDR and the VCD from the refused attempt must not
                                           ' reach the Media table.
                                           Harness.Click(form, "btnClear")
                                           Fill(form, "Quiet Harbour", "DVDR", "Swed", "2")
                                           Harness.Click(form, "btnReady")
                                       End Sub)
            Harness.Click(program.Main, "btnNewFilm")
            ' Three seeded titles make the new film number 4, and the count goes to 4.
            Assert.Contains("4|Quiet Harbour|Humor|**", Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")))
            Assert.Equal("4", Harness.Find(Of Label)(program.Main, "lblCountPrint").Text)
            program.ExpectMessage("OK")
            program.ExpectMessage("OK")
            Harness.Click(program.Main, "btnUpdate")
            ' After Update, title 4 has exactly one Media row: the DVDR box is stored as DVD R,
            ' with 2 items and the Swed subtitle.
            Assert.Equal({"4|DVD R|2|Swed"}, program.Rows("SELECT IDTitle, Media, Items, SubTitle FROM Media WHERE IDTitle = 4"))
            Assert.Equal("Fill SubTitle and Item for VHS!", program.Messages(0))
        End Using
    End Sub

    <Fact>
    Public Sub NextAddsTheFilmAndOpensTheFormAgain()
        ' The database starts empty, so ids begin at 1.
        Using program As New Harness()
            program.Expect(Of newFilm)(Sub(first)
                                           Fill(first, "First Light", "VHS", "Eng", "1")
                                           program.Expect(Of newFilm)(Sub(second)
                                                                          Fill(second, "Second Wind", "Cam", "Nor", "3")
                                                                          Harness.Click(second, "btnReady")
                                                                      End Sub)
                                           ' Next adds First Light and opens a fresh form for
                                           ' Second Wind, whose Ready closes it. Both films land
                                           ' in the grid with ids 1 and 2.
                                           Harness.Click(first, "btnNext")
                                       End Sub)
            Harness.Click(program.Main, "btnNewFilm")
            Assert.Equal({"1|First Light|Humor|**", "2|Second Wind|Humor|**"}, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")))
            Assert.Equal("2", Harness.Find(Of Label)(program.Main, "lblCountPrint").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearBlanksEveryEntryIncludingDvdR()
        Using program As New Harness()
            Dim left As New List(Of String)
            program.Expect(Of newFilm)(Sub(form)
                                           Fill(form, "Gone", "DVD", "Eng", "1")
                                           ' The second Fill also ticks DVDR, so two formats are
                                           ' set before Clear.
                                           Fill(form, "Gone", "DVDR", "Dutch", "2")
                                           Harness.Click(form, "btnClear")
                                           ' Looks only at the form's direct child controls. Any
                                           ' text left in a combo or text box, or any box still
                                           ' ticked, is recorded.
                                           For Each entry As Control In form.Controls
                                               If (TypeOf entry Is ComboBox OrElse TypeOf entry Is TextBox) AndAlso entry.Text <> "" Then left.Add(entry.Name)
                                               If TypeOf entry Is CheckBox AndAlso CType(entry, CheckBox).Checked Then left.Add(entry.Name)
                                           Next
                                           ' Cancel closes without adding, so the empty database
                                           ' still gives an empty grid.
                                           Harness.Click(form, "btnCancel")
                                       End Sub)
            Harness.Click(program.Main, "btnNewFilm")
            Assert.Empty(left)
            Assert.Empty(Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")))
        End Using
    End Sub

    <Fact>
    Public Sub ChecksRefuseNoTitleNoMediaAndAFormatWithoutSubtitleOrItems()
        Using program As New Harness()
            program.Expect(Of newFilm)(Sub(form)
                                           ' Three refusals come in order: Ready with no title,
                                           ' Ready with a title but no format, then Next with SVCD
                                           ' ticked and a subtitle but no item count.
                                           program.ExpectMessage()
                                           Harness.Click(form, "btnReady")
                                           Harness.Find(Of TextBox)(form, "txtTitle").Text = "Untold"
                                           program.ExpectMessage()
                                           Harness.Click(form, "btnReady")
                                           Harness.Find(Of CheckBox)(form, "chkSVCD").Checked = True
                                           Harness.Find(Of ComboBox)(form, "cmbSubSVCD").Text = "Eng"
                                           program.ExpectMessage()
                                           Harness.Click(form, "btnNext")
                                           ' A refused Next keeps this form open instead of
                                           ' opening another.
                                           Assert.True(form.Visible)
                                           Harness.Click(form, "btnCancel")
                                       End Sub)
            Harness.Click(program.Main, "btnNewFilm")
            Assert.Equal({"No Title entered!", "Not a single media is checked!", "Fill SubTitle and Item for SVCD!"}, program.Messages)
            Assert.Empty(Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")))
        End Using
    End Sub

    <Fact>
    Public Sub EditShowsTheFilmAndReadyReplacesItsFieldsAndMedia()
        Using program As New Harness(Harness.Films)
            Dim shown As String = Nothing
            program.Expect(Of newFilm)(Sub(form)
                                           ' Records what Edit loaded for title 1: the title, the
                                           ' genre, whether DVD is ticked, and the VHS subtitle
                                           ' and items.
                                           shown = String.Join("|", Harness.Find(Of TextBox)(form, "txtTitle").Text, _
                                               Harness.Find(Of ComboBox)(form, "cmbGenre").Text, Harness.Find(Of CheckBox)(form, "chkDVD").Checked, _
                                               Harness.Find(Of ComboBox)(form, "cmbSubVHS").Text, Harness.Find(Of ComboBox)(form, "cmbItemVHS").Text)
                                           Harness.Find(Of TextBox)(form, "txtTitle").Text = "The Longest Night"
                                           ' Unticking VHS and pressing Ready replaces the film's
                                           ' media with the ticked set, so only the DVD row
                                           ' remains in dgMedia.
                                           Harness.Find(Of CheckBox)(form, "chkVHS").Checked = False
                                           Harness.Click(form, "btnReady")
                                       End Sub)
            Harness.Click(program.Main, "btnEdit")
            Assert.Equal("The Long Night|Drama|True|Dutch|2", shown)
            ' The row keeps id 1, its genre and its rating; only the title changes.
            Assert.Equal("1|The Longest Night|Drama|***", Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles"))(0))
            Assert.Equal({"1|DVD|1|Eng"}, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgMedia")))
        End Using
    End Sub

    <Fact>
    Public Sub EditCancelledAfterARefusedReadyLeavesTheFilmAsItWas()
        Using program As New Harness(Harness.Films)
            program.Expect(Of newFilm)(Sub(form)
                                           Harness.Find(Of TextBox)(form, "txtTitle").Text = "The Longest Night"
                                           ' Blanking the VHS subtitle while VHS stays ticked
                                           ' makes Ready refuse with the VHS message.
                                           Harness.Find(Of ComboBox)(form, "cmbSubVHS").Text = ""
                                           program.ExpectMessage()
                                           Harness.Click(form, "btnReady")
                                           ' Cancel after the refusal must discard the new title
                                           ' too, so the grid and media rows match the seed.
                                           Harness.Click(form, "btnCancel")
                                       End Sub)
            Harness.Click(program.Main, "btnEdit")
            Assert.Equal({"Fill SubTitle and Item for VHS!"}, program.Messages)
            Assert.Equal("1|The Long Night|Drama|***", Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles"))(0))
            Assert.Equal({"1|DVD|1|Eng", "1|VHS|2|Dutch"}, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgMedia")))
        End Using
    End Sub

End Class
