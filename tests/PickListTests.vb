''' <summary>
''' Customizes the genre pick list through Options, Customize type's, Genre, then reads the
''' GenreType table back. The edits go through the CurrencyManager that the form's BindingContext
''' returns for the grid's data source and member, which is the manager the grid itself is bound to.
''' Because of that, the append, the edit and the delete button all act on the grid's current row.
''' </summary>
Public Class PickListTests

    <Fact>
    Public Sub CustomizeAppendsChangesAndDeletesEntriesAndReadySavesThem()
        Using program As New Harness()
            program.Expect(Of TypeForm)(Sub(form)
                                            Dim grid As DataGrid = Harness.Find(Of DataGrid)(form, "dgType")
                                            Dim rows As CurrencyManager = CType(form.BindingContext(grid.DataSource, grid.DataMember), CurrencyManager)
                                            rows.AddNew()
                                            CType(rows.Current, DataRowView)("GenreType") = "Western"
                                            rows.EndCurrentEdit()
                                            ' Position 2 holds Humor and position 0 holds War, so
                                            ' Humor is overwritten by Comedy and War is removed by
                                            ' btnDelete at the current row.
                                            rows.Position = 2
                                            CType(rows.Current, DataRowView)("GenreType") = "Comedy"
                                            rows.EndCurrentEdit()
                                            rows.Position = 0
                                            Harness.Click(form, "btnDelete")
                                            Harness.Click(form, "btnReady")
                                        End Sub)
            program.Menu("Options", "Customize type's", "Genre")
            Dim genres As List(Of String) = program.Rows("SELECT GenreType FROM GenreType")
            Assert.Contains("Western", genres)
            Assert.Contains("Comedy", genres)
            Assert.DoesNotContain("Humor", genres)
            Assert.DoesNotContain("War", genres)
            ' The seed holds 16 genres; one appended and one deleted leaves 16.
            Assert.Equal(16, genres.Count)
        End Using
    End Sub

End Class
