Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program as a user starts it, once per test: a fresh VideoDat.mdb made from the shipped
''' schema in a folder of the test's own as the current directory, the program's shared state as
''' at start, and Form1 shown. Modal dialogs are answered by clicking their own buttons.
''' </summary>
Public Class Harness
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "videobase-" & Guid.NewGuid().ToString("N"))
    Public Main As Form1
    Private ReadOnly answered As New List(Of String)
    Private ReadOnly watchdog As New Timer With {.Interval = 30000}

    ''' <summary>The stand-in opener, stubs/xdg-open, comes first on PATH, as in the README's start.</summary>
    Shared Sub New()
        Dim stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        ' Mono's file dialogs open in the desktop folder and complain first when there is none.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
    End Sub

    Public Sub New(Optional ByVal seed As String = "")
        Directory.CreateDirectory(Folder)
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", Path.Combine(Folder, "opened.log"))
        Sql(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VideoDat.sql")) & seed)
        Directory.SetCurrentDirectory(Folder)
        Dim state As Type = GetType(Form1).Assembly.GetType("VideoBaseTwo.Module1")
        For Each field As FieldInfo In state.GetFields(BindingFlags.Static Or BindingFlags.Public)
            field.SetValue(Nothing, Nothing)
        Next
        state.TypeInitializer.Invoke(Nothing, Nothing)
        ' A dialog that no step answers would wait for ever: the watchdog closes it and the test fails.
        AddHandler watchdog.Tick, AddressOf CloseStrayDialogs
        watchdog.Start()
        Main = New Form1
        Main.Show()
        Application.DoEvents()
    End Sub

    Public Const Films As String = _
        "INSERT INTO Titles VALUES (1, 'The Long Night', 'Drama', '***'), (2, 'Sea Wolves', 'Action', '**'), (3, 'Night Train', 'Thriller', '****');" & _
        "INSERT INTO Media VALUES (1, 1, 'DVD', '1', 'Eng'), (2, 1, 'VHS', '2', 'Dutch'), (3, 2, 'DivX', '1', 'None'), (4, 3, 'DVD R', '3', 'German');"

    Public Sub Sql(ByVal text As String)
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "VideoDat.mdb"))
            connection.Open()
            Using command As New SqliteCommand(text, connection)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>What the opener was asked to open, once it has this many lines (or after 10 seconds).</summary>
    Public Function Opened(ByVal count As Integer) As String()
        Dim log As String = Path.Combine(Folder, "opened.log")
        For wait As Integer = 1 To 100
            If File.Exists(log) AndAlso File.ReadAllLines(log).Length >= count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return If(File.Exists(log), File.ReadAllLines(log), New String() {})
    End Function

    Public Shared ReadOnly PdfFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    Public Shared Function Pdfs() As String()
        Return If(Directory.Exists(PdfFolder), Directory.GetFiles(PdfFolder, "*.pdf"), New String() {})
    End Function

    ''' <summary>
    ''' The first PDF that the stand-in printer writes beside those there before, or Nothing when
    ''' none comes within 60 seconds.
    ''' </summary>
    Public Shared Function PrintedFile(ByVal before() As String) As String
        For wait As Integer = 1 To 600
            Dim made() As String = Pdfs().Except(before).ToArray()
            If made.Length > 0 Then
                Threading.Thread.Sleep(500)
                Return made(0)
            End If
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    ''' <summary>The text of the first PDF printed after before (pdftotext -layout), or Nothing.</summary>
    Public Shared Function PrintedText(ByVal before() As String) As String
        Dim made As String = PrintedFile(before)
        Return If(made Is Nothing, Nothing, Run("pdftotext", "-layout """ & made & """ -"))
    End Function

    ''' <summary>Runs a program and returns what it writes.</summary>
    Public Shared Function Run(ByVal program As String, ByVal arguments As String) As String
        Dim start As New Diagnostics.ProcessStartInfo(program, arguments)
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Using running As Diagnostics.Process = Diagnostics.Process.Start(start)
            Return running.StandardOutput.ReadToEnd()
        End Using
    End Function

    ''' <summary>Answers a print, page setup or other common dialog with its OK button.</summary>
    Public Sub ExpectOK(Optional ByVal before As Action(Of Form) = Nothing)
        Expect(Of Form)(Sub(dialog)
                            If before IsNot Nothing Then before(dialog)
                            ClickText(dialog, "OK")
                        End Sub, "DialogForm")
    End Sub

    ''' <summary>
    ''' Adds what a print preview showed, as "N pages, landscape True/False", then closes it.
    ''' </summary>
    Public Sub ExpectPreview(ByVal shown As List(Of String))
        Expect(Of PrintPreviewDialog)(Sub(preview)
                                          Application.DoEvents()
                                          Dim pages As Array = CType(GetType(PrintPreviewControl).GetField("page_infos", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(preview.PrintPreviewControl), Array)
                                          shown.Add(pages.Length & " pages, landscape " & preview.Document.DefaultPageSettings.Landscape)
                                          preview.Close()
                                      End Sub)
    End Sub

    ''' <summary>The rows of a query, each as its values joined by "|".</summary>
    Public Function Rows(ByVal query As String) As List(Of String)
        Dim found As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "VideoDat.mdb"))
            connection.Open()
            Using reader As SqliteDataReader = New SqliteCommand(query, connection).ExecuteReader()
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    found.Add(String.Join("|", values))
                End While
            End Using
        End Using
        Return found
    End Function

    Public Shared Function Find(Of T As Control)(ByVal form As Control, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Public Shared Sub Click(ByVal form As Control, ByVal name As String)
        Find(Of Button)(form, name).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Presses the mouse on a grid row's header, as a user selects a row.</summary>
    Public Shared Sub ClickRowHeader(ByVal grid As DataGrid, ByVal row As Integer)
        Dim cell As Drawing.Rectangle = grid.GetCellBounds(row, 0)
        Dim press As New MouseEventArgs(MouseButtons.Left, 1, cell.Left - 10, cell.Top + cell.Height \ 2, 0)
        GetType(DataGrid).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {press})
    End Sub

    ''' <summary>Clicks a menu item of the main window, by the texts on the way to it.</summary>
    Public Sub Menu(ByVal ParamArray path() As String)
        Dim items As Menu.MenuItemCollection = Main.Menu.MenuItems
        Dim item As MenuItem = Nothing
        For Each text As String In path
            item = items.Cast(Of MenuItem)().First(Function(m) m.Text.Replace("&", "") = text)
            items = item.MenuItems
        Next
        item.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' When a form of this kind opens (a message box when T is Form and kind is "MessageBoxForm"),
    ''' answer runs on it once. Call before the click that opens it.
    ''' </summary>
    Public Sub Expect(Of T As Form)(ByVal answer As Action(Of T), Optional ByVal kind As String = Nothing)
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, _
            Sub()
                For Each open As Form In Application.OpenForms
                    If open.Visible AndAlso TypeOf open Is T AndAlso (kind Is Nothing OrElse open.GetType().Name = kind) _
                        AndAlso Not open Is Main Then
                        poll.Dispose()
                        answer(CType(open, T))
                        Application.DoEvents()
                        Exit For
                    End If
                Next
            End Sub
        poll.Start()
    End Sub

    ''' <summary>Answers the next message box with the button of that text; its messages go to Messages.</summary>
    Public Sub ExpectMessage(Optional ByVal button As String = "OK")
        Expect(Of Form)(Sub(box)
                            answered.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                            ClickText(box, button)
                        End Sub, "MessageBoxForm")
    End Sub

    Public ReadOnly Property Messages() As List(Of String)
        Get
            Return answered
        End Get
    End Property

    ''' <summary>Clicks the button that shows this text, anywhere on the form.</summary>
    Public Shared Sub ClickText(ByVal form As Control, ByVal text As String)
        For Each child As Control In form.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = text AndAlso child.Visible Then
                CType(child, Button).PerformClick()
                Return
            End If
            If child.HasChildren Then ClickText(child, text)
        Next
    End Sub

    ''' <summary>Types a file name into a file dialog and presses its Open or Save button.</summary>
    Public Sub ExpectFile(ByVal fileName As String)
        Expect(Of Form)(Sub(dialog)
                            For Each box As ComboBox In dialog.Controls.OfType(Of ComboBox)()
                                If box.GetType() Is GetType(ComboBox) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown Then box.Text = fileName
                            Next
                            ClickText(dialog, "Save")
                            ClickText(dialog, "Open")
                        End Sub, "DialogForm")
    End Sub

    ''' <summary>The rows a grid shows, each as its values joined by "|".</summary>
    Public Shared Function GridRows(ByVal grid As DataGrid) As List(Of String)
        Dim shown As New List(Of String)
        Dim manager As CurrencyManager = CType(grid.BindingContext(grid.DataSource, grid.DataMember), CurrencyManager)
        If manager.Count > 0 Then Assert.True(grid.VisibleRowCount > 0, grid.Name & " shows none of its rows")
        For Each row As Object In manager.List
            Dim view As DataRowView = CType(row, DataRowView)
            shown.Add(String.Join("|", view.Row.Table.Columns.Cast(Of DataColumn)() _
                .Where(Function(c) c.ColumnMapping <> MappingType.Hidden).Select(Function(c) view(c.ColumnName))))
        Next
        Return shown
    End Function

    Private Sub CloseStrayDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not open Is Main AndAlso open.Modal Then
                answered.Add("unanswered dialog: " & open.Text)
                open.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        watchdog.Dispose()
        Main.Dispose()
        Application.DoEvents()
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(Folder, True)
        Assert.DoesNotContain(answered, Function(message) message.StartsWith("unanswered dialog"))
    End Sub
End Class
