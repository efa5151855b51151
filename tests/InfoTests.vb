''' <summary>
''' Opens InfoForm with btnInfo for the current title, the first in the grid. The tests check that
''' Return writes the form's fields to the Info table and that a later opening shows and updates
''' that row. They also check that the Imdb button picks what to open from the number typed.
''' </summary>
Public Class InfoTests

    ''' <summary>
    ''' Dropping the "txt" prefix gives each box its own name as text, so "txtScreenwriter" is saved
    ''' as "Screenwriter".
    ''' </summary>
    Private Shared ReadOnly Fields() As String = {"txtImdb", "txtDirector", "txtAuthor", "txtScreenwriter", "txtActorOne", "txtActorTwo", "txtActorThree", "txtLength"}

    <Fact>
    Public Sub ReturnSavesTheInfoAndItComesBackNextTime()
        Using program As New Harness(Harness.Films)
            program.Expect(Of InfoForm)(Sub(form)
                                            For Each name As String In Fields
                                                Harness.Find(Of TextBox)(form, name).Text = name.Substring(3)
                                            Next
                                            Harness.Click(form, "btnReturn")
                                        End Sub)
            Harness.Click(program.Main, "btnInfo")
            ' The saved row is keyed by IDTitle 1, the title that was current.
            Assert.Equal({"1|Imdb|Director|Author|Screenwriter|ActorOne|ActorTwo|ActorThree|Length"}, program.Rows("SELECT * FROM Info"))

            Dim shown As String = Nothing
            program.Expect(Of InfoForm)(Sub(form)
                                            Harness.Find(Of TextBox)(form, "txtDirector").Text = "Another"
                                            shown = Harness.Find(Of TextBox)(form, "txtTitle").Text & "|" & Harness.Find(Of TextBox)(form, "txtLength").Text
                                            Harness.Click(form, "btnReturn")
                                        End Sub)
            Harness.Click(program.Main, "btnInfo")
            Assert.Equal("The Long Night|Length", shown)
            ' There is still one row: a second Return updates the title's row rather than adding
            ' another.
            Assert.Equal({"1|Another"}, program.Rows("SELECT IDTitle, Director FROM Info"))
        End Using
    End Sub

    <Fact>
    Public Sub ImdbOpensTheFilmsPageForASevenDigitNumberAndTheHomePageOtherwise()
        Using program As New Harness(Harness.Films)
            program.Expect(Of InfoForm)(Sub(form)
                                            ' Seven digits, with the leading zero kept, open the
                                            ' film's page. The six-digit 111161 below opens the
                                            ' home page instead.
                                            Harness.Find(Of TextBox)(form, "txtImdb").Text = "0111161"
                                            Harness.Click(form, "btnImbdLink")
                                            ' Waiting for the first line keeps the two opened
                                            ' addresses in the order of the clicks.
                                            program.Opened(1)
                                            Harness.Find(Of TextBox)(form, "txtImdb").Text = "111161"
                                            Harness.Click(form, "btnImbdLink")
                                            form.Close()
                                        End Sub)
            Harness.Click(program.Main, "btnInfo")
            Assert.Equal({"http://us.imdb.com/Title?0111161", "http://us.imdb.com/"}, program.Opened(2))
        End Using
    End Sub

End Class
