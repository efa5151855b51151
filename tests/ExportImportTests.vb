''' <summary>
''' Drives the Options menu's export and import items against films seeded into a fresh database.
''' Each test queues the answer to a file dialog or message box before the menu click that opens it,
''' because the click waits until the dialog is closed. The test then reads back the written file,
''' the titles grid or the saved rows. The Xml test writes, deletes a film and reads again, and the
''' .dat test imports records and saves them with Update.
''' </summary>
Public Class ExportImportTests

    <Fact>
    Public Sub MakeTxtWritesFixedWidthLinesWithEachFurtherMediaOnALineOfItsOwn()
        ' Title 4 has a single medium, and its genre, at 12 characters, is longer than the Genre
        ' column.
        Using program As New Harness(Harness.Films & "INSERT INTO Titles VALUES (4, 'Iron Fist', 'Martial Arts', '*');" & _
                                     "INSERT INTO Media VALUES (5, 4, 'VHS', '1', 'Eng');")
            Dim target As String = Path.Combine(program.Folder, "films.txt")
            program.ExpectFile(target)
            program.Menu("Options", "Make .txt")
            Dim lines() As String = File.ReadAllLines(target)
            ' Columns are fixed width. Nr. takes 6 characters and Title 50, so "The Long Night"
            ' (14 characters) is followed by 36 spaces before its colon.
            Assert.Equal("  Nr. :Title" & Space(45) & ":Rating:Genre      :Media:SubT. :Item's", lines(0))
            Assert.Equal(New String("-"c, 95), lines(1))
            Assert.Equal("    1 :The Long Night" & Space(36) & ":***   :Drama      :DVD  :Eng   :1", lines(2))
            ' Each further medium of a title gets a line of its own, with the number left blank
            ' and '' under the title.
            Assert.Equal("      :    ''" & Space(44) & ":      :           :VHS  :Dutch :2", lines(3))
            Assert.Equal("    2 :Sea Wolves" & Space(40) & ":**    :Action     :DivX :None  :1", lines(4))
            ' Martial Arts is not cut to the 11-character Genre column: it runs one character
            ' over, and the rest of the line moves right by one.
            Assert.Equal("    4 :Iron Fist" & Space(41) & ":*     :Martial Arts:VHS  :Eng   :1", lines(6))
            ' After the films come a blank line, the count of titles and the version line.
            Assert.Equal({"", "Total count movies : 4", "VideoBase 1.6"}, lines.Skip(7).Take(3))
        End Using
    End Sub

    <Fact>
    Public Sub MakeHtmWritesATableOfTheFilms()
        Using program As New Harness(Harness.Films)
            Dim target As String = Path.Combine(program.Folder, "films.htm")
            program.ExpectFile(target)
            program.Menu("Options", "Make .htm")
            Dim page As String = File.ReadAllText(target)
            Assert.Contains("<td width=""43%"">Night Train</td>", page)
            Assert.Contains("<td width=""8%"">DVD R</td>", page)
            Assert.Contains("<p>Total film count : 3</p>", page)
        End Using
    End Sub

    <Fact>
    Public Sub ReadXmlBringsBackWhatWriteXmlWrote()
        Using program As New Harness(Harness.Films)
            Dim target As String = Path.Combine(program.Folder, "films.xml")
            program.ExpectFile(target)
            ' The two message boxes are answered in the order they appear, so Messages holds the
            ' write's report before the read's warning.
            program.ExpectMessage()
            program.Menu("Options", "Write Xml file (all films)")
            ' The deletion happens only in memory, so reading the file has to bring the deleted
            ' film back.
            Harness.Click(program.Main, "btnDeleteRow")
            program.ExpectFile(target)
            ' Answering OK to the warning lets the read replace the loaded data.
            program.ExpectMessage("OK")
            program.Menu("Options", "Read Xml file")
            Assert.Equal({"XML file is succesfully written.", "Current data loaded wil be lost! (not in DataBase)"}, program.Messages)
            Assert.Equal({"1|The Long Night|Drama|***", "2|Sea Wolves|Action|**", "3|Night Train|Thriller|****"}, _
                Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")))
            Assert.Equal("3", Harness.Find(Of Label)(program.Main, "lblCountPrint").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ImportDatAddsEachRecordUnderItsTitle()
        Using program As New Harness("INSERT INTO Titles VALUES (1, 'Gone Soon', 'Drama', '*');")
            ' A film deleted before the import is not counted.
            Harness.Click(program.Main, "btnDeleteRow")
            Dim source As String = Path.Combine(program.Folder, "films.dat")
            ' The first line holds 3, followed by one line per record. Both Alpha records must end
            ' up under one title with two media.
            File.WriteAllText(source, "3" & vbCrLf & """Alpha"",2,0,4,2,""2""" & vbCrLf & """Alpha"",5,1,4,2,""0""" & vbCrLf & """Beta"",1,0,3,1,""1""" & vbCrLf)
            program.ExpectFile(source)
            program.Menu("Options", "Import .dat (VDS)")
            ' The new titles take IDs 2 and 3, after the deleted film's 1.
            Assert.Equal({"2|Alpha|Drama|***", "3|Beta|Action|**"}, Harness.GridRows(Harness.Find(Of DataGrid)(program.Main, "dgTitles")))
            Assert.Equal("2", Harness.Find(Of Label)(program.Main, "lblCountPrint").Text)
            ' Update shows two message boxes, and each is answered with OK.
            program.ExpectMessage("OK")
            program.ExpectMessage("OK")
            Harness.Click(program.Main, "btnUpdate")
            Assert.Equal({"2|DVD|1|Eng", "2|VHS|2|None", "3|DivX|1|Dutch"}, program.Rows("SELECT IDTitle, Media, Items, SubTitle FROM Media ORDER BY IDMedia"))
        End Using
    End Sub

End Class
