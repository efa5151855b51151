Public Class MainWindowTests

    <Fact>
    Public Sub StartListsTheFilmsTheirCountAndTheFirstTitlesMedia()
        Using program As New Harness(Harness.Films)
            Assert.Equal({"1|The Long Night|Drama|***", "2|Sea Wolves|Action|**", "3|Night Train|Thriller|****"}, _
                Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")))
            Assert.Equal("3", Harness.Find(Of Label)(program.Main, "lblCountPrint").Text)
            Assert.Equal({"1|DVD|1|Eng", "1|VHS|2|Dutch"}, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgMedia")))
        End Using
    End Sub

End Class
