''' <summary>
''' Drives the main window through a harness seeded with SQL, checking the title grid, the media
''' grid of the current title, the film count label, delete and update against the database, the
''' sound-alike search dialogs, the stringSound codes and the exit prompts. Each test clicks named
''' controls and then compares grid rows, joined with pipes, with rows read back from the database.
''' Message boxes and child forms are handled by answers and callbacks set up before the click that
''' raises them. Nested forms register their own callbacks from inside the outer form's callback.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartListsTheFilmsTheirCountAndTheFirstTitlesMedia()
        ' Harness.Films seeds three titles and row 0 is current at start, so dgMedia shows title
        ' 1's two media and the count label shows the three rows.
        Using program As New Harness(Harness.Films)
            Assert.Equal({"1|The Long Night|Drama|***", "2|Sea Wolves|Action|**", "3|Night Train|Thriller|****"}, _
                Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")))
            Assert.Equal("3", Harness.Find(Of Label)(program.Main, "lblCountPrint").Text)
            Assert.Equal({"1|DVD|1|Eng", "1|VHS|2|Dutch"}, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgMedia")))
        End Using
    End Sub

    <Fact>
    Public Sub ARowHeaderClickShowsThatTitlesMedia()
        Using program As New Harness(Harness.Films)
            Dim grid As DataGrid = Harness.Find(Of DataGrid)(program.Main, "dgTitles")
            ' Index 2 is Night Train, whose only medium is the DVD R row.
            Harness.ClickRowHeader(grid, 2)
            Assert.Equal({"3|DVD R|3|German"}, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgMedia")))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheTitleWithItsMediaAndInfoUntilUpdate()
        ' The Info row for title 1 lets the test check that Info goes with its title. The fourth
        ' title makes a last grid row whose deletion must move the cursor up.
        Using program As New Harness(Harness.Films & "INSERT INTO Info (IDTitle, Director) VALUES (1, 'Someone');" & _
                                     "INSERT INTO Titles VALUES (4, 'Toy Story', 'Comedy', '*');")
            Dim grid As DataGrid = Harness.Find(Of DataGrid)(program.Main, "dgTitles")
            ' Row 0 is current, so The Long Night leaves the grid at once and the count drops from
            ' 4 to 3. The Titles table still holds all four rows because nothing is written before
            ' Update.
            Harness.Click(program.Main, "btnDeleteRow")
            Assert.Equal({"2|Sea Wolves|Action|**", "3|Night Train|Thriller|****", "4|Toy Story|Comedy|*"}, Harness.GridRows(grid))
            Assert.Equal("3", Harness.Find(Of Label)(program.Main, "lblCountPrint").Text)
            Assert.Equal(4, program.Rows("SELECT * FROM Titles").Count)
            ' The last row of the list: the row above it becomes current.
            Harness.ClickRowHeader(grid, 2)
            Harness.Click(program.Main, "btnDeleteRow")
            Assert.Equal({"2|Sea Wolves|Action|**", "3|Night Train|Thriller|****"}, Harness.GridRows(grid))
            ' Toy Story was at index 2 of three rows. After it goes, two rows remain and index 1,
            ' Night Train, becomes current, so dgMedia follows it to the DVD R row.
            Assert.Equal(1, grid.CurrentRowIndex)
            Assert.Equal({"3|DVD R|3|German"}, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgMedia")))
            Assert.Equal("2", Harness.Find(Of Label)(program.Main, "lblCountPrint").Text)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateWritesTheChangesAndThenHasNoneToWrite()
        Using program As New Harness(Harness.Films & "INSERT INTO Info (IDTitle, Director) VALUES (1, 'Someone');")
            ' Title 1 has Media and Info rows, so Update must remove it from all three tables.
            Harness.Click(program.Main, "btnDeleteRow")
            ' Two OK answers are lined up for Update, one for the confirmation and one for the
            ' done notice, in that order.
            program.ExpectMessage("OK")
            program.ExpectMessage("OK")
            Harness.Click(program.Main, "btnUpdate")
            Assert.Equal({"2", "3"}, program.Rows("SELECT IDTitle FROM Titles"))
            Assert.Equal({"2", "3"}, program.Rows("SELECT IDTitle FROM Media"))
            Assert.Empty(program.Rows("SELECT * FROM Info"))
            ' The second Update gets no answer value; its only message says nothing changed, which
            ' makes three recorded messages in all.
            program.ExpectMessage()
            Harness.Click(program.Main, "btnUpdate")
            Assert.Equal({"Accept changes  to VideoBase?", "Update done!", "No Records where changed, so there is no need to update now!"}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateOfAnEmptyGridWarnsThatEveryFilmGoes()
        ' With a single title, the delete leaves the grid empty, which makes Update warn that
        ' every film will go.
        Using program As New Harness("INSERT INTO Titles VALUES (1, 'Alone', 'Drama', '*');")
            Harness.Click(program.Main, "btnDeleteRow")
            program.ExpectMessage("OK")
            ' Cancel on that warning must leave the Titles table as it was, with the one film in
            ' place.
            program.ExpectMessage("Cancel")
            Harness.Click(program.Main, "btnUpdate")
            Assert.Equal("Because the grid is empty, this will delete all films in database!!", program.Messages.Last())
            Assert.Equal({"1|Alone"}, program.Rows("SELECT IDTitle, Title FROM Titles"))
        End Using
    End Sub

    <Fact>
    Public Sub SearchStepsThroughTheSoundAlikeTitlesAndSaysWhenThereIsNone()
        ' A title of more than 31 words among them.
        Using program As New Harness(Harness.Films & "INSERT INTO Titles VALUES (4, '" & String.Join(" ", Enumerable.Repeat("la", 32)) & "', 'Drama', '*');")
            Dim grid As DataGrid = Harness.Find(Of DataGrid)(program.Main, "dgTitles")
            Dim shown As New List(Of Integer)
            Dim reachable As New List(Of Boolean)
            ' The search runs twice, once ending with Next and once with Stop on the last match,
            ' and both runs must leave the same state.
            For Each lastAnswer As String In {"btnSNext", "btnSStop"}
                ' Copies the loop variable so that the nested callbacks use this pass's answer.
                Dim answer As String = lastAnswer
                ' The callbacks nest in the order the forms open: SearchForm, then the first
                ' NextSearch, then the second. Each callback is registered before the click that
                ' opens its form.
                program.Expect(Of SearchForm)(Sub(form)
                                                  ' nigt sounds like Night, which occurs at rows 0 and
                                                  ' 2 of the grid, so two matches are expected.
                                                  Harness.Find(Of TextBox)(form, "txtSearch").Text = "nigt"
                                                  program.Expect(Of NextSearch)(Sub(first)
                                                                                    shown.Add(grid.CurrentRowIndex)
                                                                                    For Each button As String In {"btnSNext", "btnSStop"}
                                                                                        Dim bounds As Drawing.Rectangle = Harness.Find(Of Button)(first, button).Bounds
                                                                                        ' Checks whether each button's centre point lies
                                                                                        ' inside the dialog's client area, that is, whether
                                                                                        ' the mouse can reach it.
                                                                                        reachable.Add(first.ClientRectangle.Contains(bounds.X + bounds.Width \ 2, bounds.Y + bounds.Height \ 2))
                                                                                    Next
                                                                                    program.Expect(Of NextSearch)(Sub(second)
                                                                                                                      shown.Add(grid.CurrentRowIndex)
                                                                                                                      Harness.Click(second, answer)
                                                                                                                  End Sub)
                                                                                    Harness.Click(first, "btnSNext")
                                                                                End Sub)
                                                  Harness.Click(form, "btnSearchF")
                                              End Sub)
                Harness.Click(program.Main, "btnSearch")
                ' After the last match, by Next or Stop, that match stays current and highlighted.
                Assert.Equal({0, 2}, shown.Skip(shown.Count - 2))
                ' The mouse reaches the middle of Next and of Stop.
                Assert.Equal({True, True}, reachable.Skip(reachable.Count - 2))
                Assert.Equal(2, grid.CurrentRowIndex)
                ' Only the matched row is selected; rows 0 and 1 are not left highlighted.
                Assert.Equal({False, False, True}, {grid.IsSelected(0), grid.IsSelected(1), grid.IsSelected(2)})
                Assert.Equal({"3|DVD R|3|German"}, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgMedia")))
            Next

            program.Expect(Of SearchForm)(Sub(form)
                                              ' No title matches this two-word query, so the only
                                              ' message expected is the no-match notice.
                                              Harness.Find(Of TextBox)(form, "txtSearch").Text = "wolf night"
                                              program.ExpectMessage()
                                              Harness.Click(form, "btnSearchF")
                                          End Sub)
            Harness.Click(program.Main, "btnSearch")
            Assert.Equal({"No match found!"}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub WordsThatSoundAlikeGetTheSameCode()
        ' The same two instances serve every pair, so a code left over from an earlier word would
        ' show up as a mismatch.
        Dim first As New stringSound
        Dim second As New stringSound
        ' Each pair differs only in spelling: case, o for u and b for p, a dropped h, y for i, sch
        ' for sh.
        For Each pair As String() In {New String() {"Robert", "rupert"}, New String() {"Night", "nigt"}, New String() {"Smith", "Smyth"}, New String() {"Schindler", "shindler"}}
            first.search(pair(0))
            second.search(pair(1))
            Assert.Equal(first.S, second.S)
        Next
        ' These pairs must get different codes: a silent leading K, gh spelled away with a
        ' trailing e, and f against a plural with v.
        For Each pair As String() In {New String() {"Night", "Knight"}, New String() {"Night", "Nite"}, New String() {"Wolves", "Wolf"}}
            first.search(pair(0))
            second.search(pair(1))
            Assert.NotEqual(first.S, second.S)
        Next
    End Sub

    <Fact>
    Public Sub ExitAsksFirstWhenChangesAreNotUpdated()
        Using program As New Harness(Harness.Films)
            ' The delete leaves an unsaved change, so both exit paths ask before closing.
            Harness.Click(program.Main, "btnDeleteRow")
            ' No keeps the main window open. Yes through the File menu then closes it, so two
            ' questions are asked in all.
            program.ExpectMessage("No")
            Harness.Click(program.Main, "btnExit")
            Assert.True(program.Main.Visible)
            program.ExpectMessage("Yes")
            program.Menu("File", "Exit")
            Assert.False(program.Main.Visible)
            Assert.Equal(2, program.Messages.Count)
        End Using
    End Sub

End Class
