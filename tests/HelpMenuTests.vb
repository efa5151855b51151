''' <summary>
''' Clicks the Help menu's items and checks what each hands to the desktop opener, through the log
''' that the opener writes. It also checks the text that About shows in its message box.
''' </summary>
Public Class HelpMenuTests

    <Fact>
    Public Sub EachItemHandsItsPageOrAddressToTheOpener()
        Using program As New Harness()
            ' Help opens help.htm from the current directory, which is the test's folder. A copy
            ' is therefore put there, and its full path is expected.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "help.htm"), Path.Combine(program.Folder, "help.htm"))
            program.Menu("Help", "Help")
            program.Menu("Help", "Check here for latest version's!")
            program.Menu("Help", "Comment/Request/Report Bug")
            program.Menu("Help", "Contact author")
            program.Menu("Help", "Donate freely")
            ' The opener runs apart from the program, so the lines may come in any order.
            Assert.Equal(New String() {Path.Combine(program.Folder, "help.htm"), _
                          "http://videobase.example/VideoBaseUpdate.htm", _
                          "http://localhost/ComRegBug/Request.aspx", _
                          "mailto:author@videobase.example", _
                          "https://www.paypal.com/xclick/business=author%40videobase.example&item_name=Donate&item_number=Donate&no_note=1&currency_code=EUR"}.OrderBy(Function(line) line), _
                         program.Opened(5).OrderBy(Function(line) line))
        End Using
    End Sub

    <Fact>
    Public Sub AboutNamesTheVersionAndTheAuthorsAddress()
        Using program As New Harness()
            program.ExpectMessage()
            program.Menu("Help", "About")
            ' Single fails unless About showed exactly one message box.
            Assert.Equal("VideoBase 1.6 Freeware" & vbCrLf & "By John Doe" & vbCrLf & _
                         "Comments or bugs? Please mail at : author@videobase.example" & vbCrLf & _
                         "Thank you for using VideoBase.", program.Messages.Single())
        End Using
    End Sub

End Class
