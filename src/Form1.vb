' Runs the main window of a film catalogue. On load it fills the Titles and Media tables of
' DsVideo from their data adapters, sets each table's auto-increment key above the highest stored
' ID, and binds dvTitles to dgTitles and a filtered dvMedia to dgMedia. Most actions (select,
' delete, edit, search, info) read the current title from the BindingContext position of dvTitles.
' They then reset dvMedia.RowFilter to that title's IDTitle so the media grid follows the title
' grid. Edits stay in the dataset and set the shared Modified flag until btnUpdate_Click sends
' them through the adapters with the application directory as the current directory. Make_String
' and Make_HtmString turn the filtered titles and their media into text for print, preview, .txt
' and .htm output, while XML export and import go through the dataset with its schema.
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Drawing2D


Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only builds the designer controls; no data is loaded until the Load event fires.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The STAThread attribute gives the UI thread the single-threaded apartment that the file,
    ''' print and page-setup dialogs shown from this form need.
    ''' </summary>
    <System.STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    ''' <summary>
    ''' Loads both tables, seeds their keys, prepares the views and grid style, then selects the
    ''' first title. The key seeding must follow the Fill calls, because it reads the highest stored
    ''' ID.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Fills Titles ds
        Dim n As Integer
        Dim p As Integer
        Dim newIDMedia As Integer
        Dim maxIDMedia As Integer
        Dim newAutoIDTitle As Integer

        ' The bitmap is a fixed 700 by 500, while the brush spans ClientRectangle, so the gradient
        ' is laid out over the client width the form has at load time. Graphics and brush are
        ' released at once; the bitmap stays alive as the background.
        Dim bmap As New Bitmap(700, 500)
        Dim LBrush As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.BlueViolet, Color.LightBlue, LinearGradientMode.Horizontal)
        Dim g As Graphics = Graphics.FromImage(bmap)
        g.FillRectangle(LBrush, 0, 0, 700, 500)
        g.Dispose()
        LBrush.Dispose()
        Me.BackgroundImage = bmap

        ' Fill adds to what a table already holds, so the dataset is cleared first and the grids
        ' show only what the adapters return.
        DsVideo.Clear()
        daTitles.Fill(DsVideo.Titles)

        dvTitles.Table = DsVideo.Titles
        ' Sorting on IDTitle puts the highest title ID in the last row of the view, which the seed
        ' calculation below depends on.
        dvTitles.Sort = "IDTitle"
        ' Both grids are read-only, so their views offer no new row. Mono's DataGrid would
        ' otherwise try to edit that row when an empty grid gets the focus, and fail.
        dvTitles.AllowNew = False
        ' Both views share one ListChanged handler, which rebinds a grid that shows no rows once
        ' its view gains some.
        AddHandler dvTitles.ListChanged, AddressOf View_ListChanged

        ' appDir is captured before any file dialog runs, so the update, .dat import and help
        ' routines can switch back to it later.
        appDir = Directory.GetCurrentDirectory()

        ' For example, stored IDs 3, 5 and 9 give p = 2, dvTitles(2) holds 9 and the seed becomes
        ' 10; an empty table gives p = -1 and a seed of 1.
        p = dvTitles.Table.Rows.Count - 1
        If p >= 0 Then newAutoIDTitle = dvTitles(p).Item("IDTitle") + 1 Else newAutoIDTitle = 1
        With dvTitles.Table
            ' With AutoIncrement on column 0, a row from NewRow already carries its IDTitle before
            ' it is added. addFilm and the .dat import copy that ID into the media rows before the
            ' title row is added.
            .Columns(0).AutoIncrement = True
            .Columns(0).AutoIncrementSeed = newAutoIDTitle
        End With

        'Fills Media ds
        daMedia.Fill(DsVideo.Media)

        dvMedia.Table = DsVideo.Media
        dvMedia.AllowNew = False
        AddHandler dvMedia.ListChanged, AddressOf View_ListChanged
        ' dvFilMedia views the same Media table with no filter, so btnFilter_Click can scan every
        ' media row while dvMedia stays filtered on one title.
        dvFilMedia.Table = DsVideo.Media

        ' Keeps a running maximum over all media rows, since nothing here sorts dvMedia. For
        ' example, IDs 4, 12 and 7 give maxima 4, 12 and 12, so the seed is 13; no rows gives 1.
        newIDMedia = 0
        p = dvMedia.Table.Rows.Count - 1
        If p >= 0 Then
            For n = 0 To p
                newIDMedia = dvMedia(n)("IDMedia")
                If maxIDMedia > newIDMedia Then newIDMedia = maxIDMedia
                maxIDMedia = newIDMedia
            Next
            newIDMedia = newIDMedia + 1
        Else
            newIDMedia = 1
        End If
        With dvMedia.Table
            ' Every later reference in this form, in addFilm, the .dat import, btnEdit_Click and
            ' both text builders, addresses the fourth media column by the name "Items".
            .Columns(3).ColumnName = "Items"
            .Columns(0).AutoIncrement = True
            .Columns(0).AutoIncrementSeed = newIDMedia
            ' The ID column gets the Hidden mapping in the table's XML representation, while its
            ' auto-increment seed continues above the stored maximum.
            .Columns(0).ColumnMapping = MappingType.Hidden
        End With

        '****************************************************************************************
        'DataGrid Titles
        '****************************************************************************************
        dgTitles.DataSource = dvTitles

        'TableStyles for datagrid titles
        Dim colTitles As DataGridTableStyle
        ' The MappingName "Titles" must equal the list name that the bound DataView reports, which
        ' is its table's name; otherwise the grid ignores this style and shows default columns.
        colTitles = New DataGridTableStyle
        colTitles.MappingName = "Titles"
        '*****Column IDTitle*****
        Dim col1 As New DataGridTextBoxColumn
        ' Disabling each column's TextBox keeps the cells from being edited in place. Title data
        ' changes only through the newFilm dialog in btnNewFilm_Click and btnEdit_Click.
        col1.TextBox.Enabled = False
        col1.HeaderText = "ID"
        col1.MappingName = "IDTitle"
        col1.Width = 50
        col1.Alignment = HorizontalAlignment.Center
        '*****Column Title*****
        Dim col2 As New DataGridTextBoxColumn
        col2.TextBox.Enabled = False
        col2.MappingName = "Title"
        col2.HeaderText = "Title"
        col2.Width = 221
        '*****Column genre*****
        Dim col3 As New DataGridTextBoxColumn
        col3.TextBox.Enabled = False
        col3.MappingName = "Genre"
        col3.HeaderText = "Genre"
        '*****Column rating*****
        Dim col4 As New DataGridTextBoxColumn
        col4.TextBox.Enabled = False
        col4.MappingName = "Rating"
        col4.HeaderText = "Rating"
        col4.Width = 50

        'Add the new columns
        colTitles.GridColumnStyles.Add(col1)
        colTitles.GridColumnStyles.Add(col2)
        colTitles.GridColumnStyles.Add(col3)
        colTitles.GridColumnStyles.Add(col4)
        'Set parent color's
        colTitles.BackColor = Color.Lavender
        colTitles.HeaderBackColor = Color.MidnightBlue
        colTitles.HeaderForeColor = Color.WhiteSmoke
        colTitles.AlternatingBackColor = Color.AliceBlue
        'Add to datagrid
        dgTitles.TableStyles.Add(colTitles)


        'Init titles/media count on from
        lblCountPrint.Text = dvTitles.Count.ToString

        'Destiny...i mean bindings.

        If dvTitles.Count > 0 Then
            ' Moving the position to 0 makes Current the first title, whose ID sets the media
            ' filter below.
            Me.BindingContext(dvTitles).Position = 0

            Dim drv As DataRowView
            drv = CType(Me.BindingContext(dvTitles).Current, DataRowView)

            ' The ID goes in as a quoted literal; the DataView expression converts it for
            ' comparison with the column, so ID 7 gives "IDTitle = '7'". With no titles, dgMedia
            ' stays unbound until a title exists and is selected.
            dvMedia.RowFilter = "IDTitle = '" & drv.Item(0) & "'"
            dgMedia.DataSource = dvMedia
            dgTitles.Select(0)
        End If
    End Sub

    ''' <summary>
    ''' Mono's DataGrid misses the rows that come into its view while it shows none, and fails when
    ''' it then gets the focus. This runs before the grid hears of the change and binds it afresh,
    ''' so that it starts from the rows the view holds.
    ''' </summary>
    Private Sub View_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        ' A grid counts only when its DataSource is the view that raised the event. It is rebound
        ' only while it shows no rows and the view holds some. Clearing DataSource first makes the
        ' second assignment a real change of source.
        For Each grid As DataGrid In New DataGrid() {dgTitles, dgMedia}
            If grid.DataSource Is sender AndAlso grid.VisibleRowCount = 0 AndAlso CType(sender, DataView).Count > 0 Then
                grid.DataSource = Nothing
                grid.DataSource = sender
            End If
        Next
    End Sub

    ''' <summary>
    ''' A row-header click moves the binding position and refreshes the media filter. A click
    ''' elsewhere moves the position too, but dgMedia keeps the media of the previously chosen
    ''' title.
    ''' </summary>
    Private Sub dgTitles_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgTitles.MouseDown
        '****************************************************************************************
        'Routine that calls the media information of a titles row
        '****************************************************************************************
        Dim myGrid As DataGrid = CType(sender, DataGrid)

        'Check hittest
        hti = myGrid.HitTest(e.X, e.Y)
        ' hti is kept in a field shared with the rest of the form, not in a local.
        Me.BindingContext(dvTitles).Position = hti.Row

        'if clicked on a row header
        If hti.Type = DataGrid.HitTestType.RowHeader Then
            Dim drv As DataRowView
            drv = CType(Me.BindingContext(dvTitles).Current, DataRowView)
            dvMedia.RowFilter = "IDTitle = '" & drv.Item(0) & "'"
            dgMedia.DataSource = dvMedia
        End If
    End Sub

    ''' <summary>
    ''' The same confirmation runs in mnuFileExit_Click. Exiting never writes the dataset, so unsent
    ''' changes are lost once the user answers Yes.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        '****************************************************************************************
        'Exit button routine
        '****************************************************************************************
        If Modified Then
            Dim myCancel As Integer
            myCancel = MessageBox.Show("You have modified the data but not updated yet!" & vbCrLf & "Exit anyway?", _
            "Exit", MessageBoxButtons.YesNo)
            If myCancel = DialogResult.No Then Exit Sub
        End If
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Sends the dataset to the database only while Modified is set, after one or two
    ''' confirmations. The Titles, Media and Info changes go out together.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        '****************************************************************************************
        'Updates the database
        '****************************************************************************************
        Dim myUpdate As Integer
        Dim tekst As String

        If Modified = True Then
            tekst = "Accept changes "
            ' With a filter set the prompt reads "Accept changes  exl. filter to VideoBase?", a
            ' reminder that hidden rows are sent too.
            If Filterset = True Then tekst = tekst & " exl. filter"
            tekst = tekst & " to VideoBase?"
            myUpdate = MessageBox.Show(tekst, "Update", MessageBoxButtons.OKCancel)
            If myUpdate = DialogResult.OK Then
                ' dvTitles.Count is the filtered count, so this warning also appears when a filter
                ' hides every title even though rows still exist.
                If dvTitles.Count = 0 Then
                    myUpdate = MessageBox.Show("Because the grid is empty, this will delete all films in database!!", "Updating empty grid", MessageBoxButtons.OKCancel)
                    If myUpdate = DialogResult.Cancel Then Exit Sub
                End If

                currDir = Directory.GetCurrentDirectory()

                ' Media goes first, then Titles, then Info. Reordering these calls changes which
                ' table's inserts and deletes reach the database first. The caller's directory
                ' comes back in Finally even when an adapter throws.
                Try
                    System.IO.Directory.SetCurrentDirectory(appDir)
                    daMedia.Update(DsVideo.Media)
                    daTitles.Update(DsVideo.Titles)
                    daInfo.Update(DsInfo1.Info)
                    MessageBox.Show("Update done!")
                    ' Modified is cleared only after all three adapters succeed. After a failure
                    ' it stays set, and a retry sends only the rows the adapters have not yet
                    ' accepted.
                    Modified = False
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                Finally
                    System.IO.Directory.SetCurrentDirectory(currDir)
                End Try
            End If
        Else
            MessageBox.Show("No Records where changed, so there is no need to update now!")
        End If
    End Sub


    ''' <summary>
    ''' Behaves exactly like btnExit_Click, so a change to the exit prompt has to be made in both.
    ''' </summary>
    Private Sub mnuFileExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        '****************************************************************************************
        'Exit menu
        '****************************************************************************************
        If Modified Then
            Dim myCancel As Integer
            myCancel = MessageBox.Show("You have modified the data but not updated yet!" & vbCrLf & "Exit anyway?", _
            "Exit", MessageBoxButtons.YesNo)
            If myCancel = DialogResult.No Then Exit Sub
        End If
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Make_String rebuilds strPrint from the current, possibly filtered view. stringToPrint is the
    ''' working copy that PrintPage cuts down page by page, so it is reset here and each job starts
    ''' at the top.
    ''' </summary>
    Private Sub mnuFilePrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFilePrint.Click
        '****************************************************************************************
        'Routine that prints the movie data thru the module. Ofcourse only the DT shown (filter)
        '****************************************************************************************
        Call Make_String()
        stringToPrint = strPrint

        Try
            ' pSettings is the object mnuFileSetup_Click hands to the page setup dialog, so
            ' margins chosen there apply to this job.
            PrintDocument1.DefaultPageSettings = pSettings
            ' Mono's preview and print dialog leave their own print controller on the document, so
            ' each print and preview starts again from the plain one.
            PrintDocument1.PrintController = New Printing.StandardPrintController
            PrintDialog1.Document = PrintDocument1
            Dim result As DialogResult = PrintDialog1.ShowDialog
            ' Print raises PrintPage once per page until a handler sets HasMorePages to False.
            If result = DialogResult.OK Then PrintDocument1.Print()
        Catch ex As Exception
            MessageBox.Show("Error printing." & vbCrLf & ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' The text is built before the save dialog opens, so it reflects the view at the moment of the
    ''' click.
    ''' </summary>
    Private Sub mnuOptionsTxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionsTxt.Click
        '****************************************************************************************
        'Makes a string from dt and writes that thru streamwriter to choosen dir
        '****************************************************************************************
        Call Make_String()

        sfdTxt.Filter = "Text files (*.txt)|*.txt"
        ' Leaving the dialog with anything but OK, or with no file name, writes nothing.
        If sfdTxt.ShowDialog() <> DialogResult.OK OrElse sfdTxt.FileName = "" Then
            Exit Sub
        End If

        ' FileMode.Create truncates an existing file, so the chosen file holds only this export.
        Dim strm As New FileStream(sfdTxt.FileName, FileMode.Create)
        Dim str As New StreamWriter(strm)

        Try
            With str
                .WriteLine(strPrint)
                ' Closing the writer also closes strm. The Close in Finally covers the failure
                ' path, and a second Close on a closed stream does nothing.
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show("Could not write .txt correctly." & vbCrLf & ex.ToString)
            Exit Sub
        Finally
            strm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Prints as much of stringToPrint as fits within the margins, keeps the rest for the next
    ''' page, and restores the full text after the last page. Preview and print can therefore each
    ''' run the whole document again.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim sf As New StringFormat
        Dim lineChars As Integer
        Dim lineLines As Integer

        Dim printOn As New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, _
        e.MarginBounds.Width, e.MarginBounds.Height)
        ' The height is one font line shorter than the margin box, so a line cut at the bottom
        ' edge is not counted as printed.
        Dim sizeMeasure As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height _
        - PrintFont.GetHeight(e.Graphics))

        ' Word trimming makes MeasureString stop at a word boundary, so a page ends between words
        ' instead of inside one.
        sf.Trimming = StringTrimming.Word

        ' lineChars receives how many characters fit in sizeMeasure. For example, a 5000-character
        ' text of which 1800 fit prints characters 0 to 1799 on this page and keeps 3200 for the
        ' next.
        e.Graphics.MeasureString(stringToPrint, PrintFont, sizeMeasure, sf, _
               lineChars, lineLines)
        Dim printThis As String = stringToPrint.Substring(0, lineChars)
        ' Mono draws text on a printer's page, whose VisibleClipBounds are empty, as if its hundredths
        ' of an inch were points, so there the text is scaled back and drawn from the corner, since
        ' the rectangle it is cut at would shrink with it.
        If e.Graphics.VisibleClipBounds.IsEmpty Then
            e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
            ' Drawn from a point, the text breaks only at the line ends that Make_String writes,
            ' so each row stays on one printed line.
            e.Graphics.DrawString(printThis, PrintFont, Brushes.Black, printOn.Location, sf)
        Else
            e.Graphics.DrawString(printThis, PrintFont, Brushes.Black, printOn, sf)
        End If
        ' When lineChars reaches the remaining length, nothing is left and this page is the last.
        If lineChars < stringToPrint.Length Then
            stringToPrint = stringToPrint.Substring(lineChars)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Resetting to strPrint lets a preview be followed by a print without rebuilding the
            ' text, since the preview consumes stringToPrint the same way.
            stringToPrint = strPrint
        End If
    End Sub

    Private Sub mnuFileSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSetup.Click
        '****************************************************************************************
        'Menu SETUP's the print options
        '****************************************************************************************
        Try
            ' The dialog edits the pSettings object it is given, and print and preview assign that
            ' object as DefaultPageSettings, so settings chosen here persist for the session.
            PageSetupDialog1.PageSettings = pSettings
            PageSetupDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the print menu, this builds the text inside the Try, so a failure in Make_String is
    ''' reported in a message box as well.
    ''' </summary>
    Private Sub mnuFilePreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilePreview.Click
        '****************************************************************************************
        'Previews the print data thru the module. Ofcourse only the DT shown (filter)
        '****************************************************************************************
        Try
            PrintDocument1.DefaultPageSettings = pSettings
            ' Mono's preview and print dialog leave their own print controller on the document, so
            ' each print and preview starts again from the plain one.
            PrintDocument1.PrintController = New Printing.StandardPrintController
            Call Make_String()
            stringToPrint = strPrint
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current title together with its media rows and its first matching Info row. It
    ''' then moves the grid and binding back onto a remaining row and refreshes the media grid.
    ''' Nothing reaches the database until btnUpdate_Click runs.
    ''' </summary>
    Private Sub btnDeleteRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteRow.Click
        '****************************************************************************************
        'Deletes the Row /dataRowView/CurrencyManagaer/BindingContext always AHEAD at 1 position 
        '****************************************************************************************
        Dim drv As DataRowView
        Dim n As Integer

        If dgTitles.VisibleRowCount > 0 Then
            'Erases associated media & info from media/info tables in dataset
            drv = CType(Me.BindingContext(dvTitles).Current, DataRowView)
            dvMedia.RowFilter = "IDTitle = '" & drv.Item(0) & "'"
            dgMedia.DataSource = dvMedia
            ' A deleted row drops out of the filtered view, so deleting from the last index down
            ' keeps the remaining indexes valid: with three media rows the order is 2, 1, 0.
            For n = dvMedia.Count - 1 To 0 Step -1
                dvMedia(n).Delete()
            Next

            'info table
            Dim cp As New DataView
            ' daInfo.Fill loads the Info table into DsInfo1 before the filter is applied. Only the
            ' first row matching the title is deleted.
            daInfo.Fill(DsInfo1)
            cp.Table = DsInfo1.Info
            cp.RowFilter = "IDTitle = '" & drv.Item(0) & "'"
            If cp.Count > 0 Then cp(0).Delete()

            'delete current row
            drv.Delete()
            Modified = True

            'The grid and bindingcontext moves always ahead to 1 row so set them back do !!Be aware!! to take care of empty grids
            If dgTitles.VisibleRowCount > 0 Then
                If dgTitles.CurrentRowIndex < dvTitles.Count Then
                    dgTitles.CurrentRowIndex -= 1
                    Me.BindingContext(dvTitles).Position -= 1
                Else
                    ' Mono's grid keeps a deleted last row as its current row, and fails when it
                    ' leaves it, while the binding has already moved to the row above. Bound
                    ' afresh, the grid follows the binding.
                    dgTitles.DataSource = Nothing
                    dgTitles.DataSource = dvTitles
                    dgTitles.CurrentRowIndex = Me.BindingContext(dvTitles).Position
                End If
                dgTitles.Select(dgTitles.CurrentRowIndex)
            End If

            ' Once the last title is gone, dvMedia keeps the deleted title's filter, which matches
            ' no remaining row, so the media grid shows nothing.
            If dgTitles.VisibleRowCount > 0 Then
                drv = CType(Me.BindingContext(dvTitles).Current, DataRowView)
                dvMedia.RowFilter = "IDTitle = '" & drv.Item(0) & "'"
                dgMedia.DataSource = dvMedia
            End If

            lblCountPrint.Text = dvTitles.Count.ToString
        End If
    End Sub

    ''' <summary>
    ''' Clears the shared title fields and the 7-by-3 newMedia array (seven media slots, each with
    ''' media, subtitle and items) before opening the dialog. The result then decides whether one
    ''' film is added, or one is added and the dialog opens again.
    ''' </summary>
    Private Sub btnNewFilm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewFilm.Click
        '****************************************************************************************
        'Calls New film form
        '****************************************************************************************
        Dim myNew As newFilm
        Dim n, u As Integer

        nTitle = "" : nGenre = "" : nRating = ""

        For n = 0 To 6
            For u = 0 To 2
                newMedia(n, u) = ""
            Next u
        Next n

        ' The arrays and strings go to newFilm by its constructor, together with the current Edit
        ' flag.
        myNew = New newFilm(newMedia, nTitle, nGenre, nRating, Edit)
        myNew.ShowDialog()

        Select Case myNew.DialogResult
            Case DialogResult.OK
                'Call sub to add a new movie
                Call addFilm()

            Case DialogResult.Yes
                'Call sub to add a new movie
                Call addFilm()

                'Calls itself basically recursive
                Call btnNewFilm_Click(sender, e)

            Case DialogResult.Cancel
                'Exit
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Turns nTitle, nGenre, nRating and the filled newMedia slots into one Titles row and its
    ''' Media rows, then clears those shared fields.
    ''' </summary>
    Public Sub addFilm()

        Dim myTitles As DataRow
        Dim myMedia As DataRow

        ' The new title row already holds its auto-increment IDTitle here, so the media rows can
        ' copy it before the title itself is added.
        myTitles = DsVideo.Titles.NewRow
        myMedia = DsVideo.Media.NewRow

        'Saving new movie-data in Dataset
        With myTitles
            .Item("Title") = nTitle
            .Item("Rating") = nRating
            .Item("Genre") = nGenre
        End With

        Dim n As Integer
        For n = 0 To 6
            ' Only slots with a media name become rows; if slots 0 and 2 are filled, two media
            ' rows are added and the others are skipped.
            If newMedia(n, 0) <> "" Then
                With myMedia
                    .Item("IDTitle") = myTitles.Item("IDTitle")
                    .Item("Media") = newMedia(n, 0)
                    .Item("SubTitle") = newMedia(n, 1)
                    .Item("Items") = newMedia(n, 2)
                End With
                DsVideo.Media.Rows.Add(myMedia)
                ' A fresh row is taken after each Add, since a DataRow belongs to the table once
                ' added and cannot be filled and added a second time.
                myMedia = DsVideo.Media.NewRow
            End If
        Next

        'confirm new film adding
        Modified = True
        ' The media rows are added before their title row. The label below counts the filtered
        ' view, so a new title hidden by the filter does not raise it.
        DsVideo.Titles.Rows.Add(myTitles)

        'adjust/add filmcount to form
        lblCountPrint.Text = dvTitles.Count.ToString

        'Empties Media-array/Empties Title-data variables
        For n = 0 To 6
            newMedia(n, 0) = ""
            newMedia(n, 1) = ""
            newMedia(n, 2) = ""
        Next

        nTitle = ""
        nRating = ""
        nGenre = ""
    End Sub


    ''' <summary>
    ''' Imports a .dat file as new titles and media. Each record is looked up through the str lookup
    ''' arrays by the numbers it holds.
    ''' </summary>
    Private Sub mnuOptionsDat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionsDat.Click
        '****************************************************************************************
        'Imports .dat file by strings in array.
        '****************************************************************************************
        Fill_strArray()

        ofdDat.Filter = "*.dat|*.dat"
        If ofdDat.ShowDialog() = DialogResult.OK And ofdDat.FileName <> "" Then
            Dim newTitle As String
            Dim prevTitle As String
            'Imported variables and new/temp variables
            Dim Media As Short
            Dim Item As Short
            Dim Genre As Short
            Dim Rating As Short
            Dim SubTitle As String
            Dim n As Short
            Dim numberOf As Short
            'Dataset-variables 
            Dim myMedia As DataRow
            Dim myTitles As DataRow
            Try
                ' File number 1 is fixed, so the FileClose(1) in Finally always refers to this
                ' file. The first value read is the record count, and each record holds six values
                ' in the order read below.
                FileOpen(1, ofdDat.FileName, OpenMode.Input)
                Input(1, numberOf)

                'There could be problems if not closed properly.not solvable.
                For n = 1 To numberOf
                    'Read .dat-file
                    Input(1, newTitle)
                    Input(1, Media)
                    Input(1, Item)
                    Input(1, Genre)
                    Input(1, Rating)
                    Input(1, SubTitle)

                    myMedia = DsVideo.Media.NewRow

                    ' Only consecutive records with the same title share one Titles row. For
                    ' example, titles A, A, B give two titles and three media rows, while A, B, A
                    ' give three titles.
                    If newTitle <> prevTitle Then
                        myTitles = DsVideo.Titles.NewRow
                        With myTitles
                            .Item("Title") = newTitle
                            ' Rating, genre, media and subtitle are stored in the file as numbers
                            ' and become text through the lookup arrays. The subtitle arrives as a
                            ' string and goes through Val before it is used as an index.
                            .Item("Rating") = strRating(Rating)
                            .Item("Genre") = strGenre(Genre)
                        End With
                        DsVideo.Titles.Rows.Add(myTitles)
                    End If

                    With myMedia
                        .Item("IDTitle") = myTitles.Item("IDTitle")
                        .Item("Media") = strMedia(Media)
                        ' The item number is stored one higher than in the file, so 0 becomes "1".
                        .Item("Items") = (Item + 1).ToString
                        .Item("SubTitle") = strSubTitle(Val(SubTitle))
                    End With

                    prevTitle = newTitle

                    'Adds/fills row
                    DsVideo.Media.Rows.Add(myMedia)
                Next
            Catch
                MessageBox.Show("Problem loading .dat file!" & vbCrLf & Err.Description, "Loading .dat file error.")
            Finally
                FileClose(1)
                ' Modified is set and appDir restored even after a failed read, and rows added
                ' before the failure stay in the dataset.
                Modified = True
                System.IO.Directory.SetCurrentDirectory(appDir)
            End Try
        End If

        'update amount of movies seen in form
        lblCountPrint.Text = dvTitles.Count.ToString
    End Sub


    ''' <summary>
    ''' Copies the current title and its media into the shared fields and opens newFilm with Edit
    ''' set. On OK it deletes the title's media rows and writes the shared fields back into the
    ''' title row. It then adds one media row per non-empty newMedia slot under the same IDTitle.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        '****************************************************************************************
        '*updates (deletes/inserts) the film title and media information
        'Deletes Media and adds again + check
        'New variables needed for editing a Movie
        'newForm title&rating&genre&Media(length & deletions etc.)
        '****************************************************************************************
        If dvTitles.Count < 1 Then
            MessageBox.Show("No movies to edit!")
            Exit Sub
        End If

        Dim curRow, curMedia As Integer
        Dim n As Integer
        Dim IDTitle As Object
        Dim Titles As DataRowView
        Dim newMedia1 As DataRow
        Dim myEdit As newFilm
        newMedia1 = DsVideo.Media.NewRow

        'prepair data for newfilm which is gonna change it !!!!Dangerous!!!! LOL
        Titles = CType(Me.BindingContext(dvTitles).Current, DataRowView)

        ' CStr on a DBNull field raises an exception, so a title whose Title, Genre or Rating is
        ' empty in the database stops the edit here.
        nTitle = CStr(Titles("Title"))
        nGenre = CStr(Titles("Genre"))
        nRating = CStr(Titles("Rating"))

        'Filter Media verview on selected title id
        dvMedia.RowFilter = "IDTitle = '" & Titles.Item(0) & "'"
        dgMedia.DataSource = dvMedia
        MediaCount = dvMedia.Count

        'Put Media info into newMedia array
        For curMedia = 0 To MediaCount - 1
            ' Columns are read by position: 2 is the media name, 4 the subtitle and 3 the column
            ' renamed "Items" at load. Slots from MediaCount upward keep whatever newMedia held
            ' before.
            newMedia(curMedia, 0) = CStr(dvMedia(curMedia).Item(2))
            newMedia(curMedia, 1) = CStr(dvMedia(curMedia).Item(4))
            newMedia(curMedia, 2) = CStr(dvMedia(curMedia).Item(3))
        Next

        'Edit set for recall form
        Edit = True

        'Call new form as Edit Form
        myEdit = New newFilm(newMedia, nTitle, nGenre, nRating, Edit)
        'ShowDialog = hangup on this form
        myEdit.ShowDialog()


        ' The film changes only when the dialog returns OK; Cancel leaves it as it was.
        If myEdit.DialogResult = DialogResult.OK Then
            Modified = True
            'Delete all media info from selected titleID in datagrid
            MediaCount = dvMedia.Count - 1
            ' Counting down keeps the indexes valid while each deleted row drops out of the
            ' filtered view.
            For n = MediaCount To 0 Step -1
                dvMedia(n).Delete()
            Next
        Else
            Edit = False
            Exit Sub
        End If

        ' The row index is kept within the view: an index of 5 with five rows becomes 4, and -1
        ' becomes 0.
        curRow = dgTitles.CurrentRowIndex
        If curRow > dvTitles.Count - 1 Then curRow = dvTitles.Count - 1
        If curRow < 0 Then curRow = 0

        ' The old IDTitle is kept, so the new media rows rejoin the same title and the title row
        ' keeps its key.
        IDTitle = dvTitles(curRow)(0)

        ' The title fields and the media rows below are written from nTitle, nGenre, nRating and
        ' newMedia.
        dvTitles(curRow)(1) = nTitle
        dvTitles(curRow)(2) = nGenre
        dvTitles(curRow)(3) = nRating

        For n = 0 To 6
            If newMedia(n, 0) <> "" Then
                With newMedia1
                    .Item("IDTitle") = IDTitle
                    .Item("Media") = newMedia(n, 0)
                    .Item("SubTitle") = newMedia(n, 1)
                    .Item("Items") = newMedia(n, 2)
                End With
                DsVideo.Media.Rows.Add(newMedia1)
                newMedia1 = DsVideo.Media.NewRow
            End If
        Next

        Edit = False
    End Sub

    ''' <summary>
    ''' Builds the HTML page from the filtered titles before the save dialog opens, then writes it
    ''' the same way as the .txt export.
    ''' </summary>
    Private Sub mnuOptionsHtm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionsHtm.Click
        '****************************************************************************************
        'writes html:
        'Makes a string from dt and writes that thru streamwriter to choosen dir
        '****************************************************************************************
        Call Make_HtmString(dvTitles.Count)

        sfdHtm.Filter = "Htm files (*.htm)|*.htm"
        If sfdHtm.ShowDialog() <> DialogResult.OK OrElse sfdHtm.FileName = "" Then
            Exit Sub
        End If

        ' FileMode.Create replaces an existing file; closing the writer closes the stream, and the
        ' Close in Finally covers the failure path.
        Dim strm As New FileStream(sfdHtm.FileName, FileMode.Create)
        Dim str As New StreamWriter(strm)

        Try
            With str
                .WriteLine(StringHtm)
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show("Could not write .htm correctly." & vbCrLf & ex.ToString)
            Exit Sub
        Finally
            strm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the system's default handler, normally the web browser.
    ''' </summary>
    Private Sub mnuHelpWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpWebsite.Click
        '****************************************************************************************
        'Simply automatically opens internet page on VideoBase version.
        '****************************************************************************************
        Process.Start("http://videobase.example/VideoBaseUpdate.htm")

    End Sub

    ''' <summary>
    ''' Builds the about text line by line and shows it in a message box.
    ''' </summary>
    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        '****************************************************************************************
        'Information help part
        '****************************************************************************************
        Dim strAbout As String
        strAbout = "VideoBase 1.6 Freeware" & vbCrLf
        strAbout = strAbout & "By John Doe" & vbCrLf
        strAbout = strAbout & "Comments or bugs? Please mail at : author@videobase.example" & vbCrLf
        strAbout = strAbout & "Thank you for using VideoBase."

        MessageBox.Show(strAbout, "VideoBase 1.6 Oktober 2003")
    End Sub

    ''' <summary>
    ''' Process.Start resolves the relative name help.htm against the current directory, so appDir
    ''' is made current for the call and the previous directory put back afterwards.
    ''' </summary>
    Private Sub mnuHelphelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelphelp.Click
        '****************************************************************************************
        'help htm is opened from the application directory
        '****************************************************************************************
        currDir = Directory.GetCurrentDirectory
        System.IO.Directory.SetCurrentDirectory(appDir)

        Process.Start("help.htm")

        System.IO.Directory.SetCurrentDirectory(currDir)
    End Sub


    Private Sub mnuOptionsCustomSubTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionsCustomSubTitle.Click
        '****************************************************************************************
        'Calls new form for custtomize sub-titele type
        '****************************************************************************************
        Dim frmSub As TypeForm
        ' The three customise menus open the same TypeForm and differ only in the two strings
        ' passed to it.
        frmSub = New TypeForm("SubTitle Type", "SubTitleType")
        frmSub.ShowDialog()
    End Sub

    Private Sub mnuOptionsCustomGenre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionsCustomGenre.Click
        '****************************************************************************************
        'Calls new form for customize genre type
        '****************************************************************************************
        Dim frmGenre As TypeForm
        frmGenre = New TypeForm("Genre Type", "GenreType")
        frmGenre.ShowDialog()
    End Sub

    Private Sub mnuOptionsCustomRating_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionsCustomRating.Click
        '****************************************************************************************
        'Calls new form for customize rating type
        '****************************************************************************************
        Dim frmRating As TypeForm
        frmRating = New TypeForm("Rating Type", "RatingType")
        frmRating.ShowDialog()
    End Sub


    ''' <summary>
    ''' Writes the whole dataset, not only the filtered view, as XML with its schema embedded.
    ''' mnuOptionsReadXml_Click can then rebuild the tables from the file.
    ''' </summary>
    Private Sub mnuOptionsXml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionsXml.Click
        '****************************************************************************************
        'Write Xml file to selected directory
        '****************************************************************************************
        sfdXml.Filter = "Xml files (*.xml)|*.xml"
        If sfdXml.ShowDialog() <> DialogResult.OK OrElse sfdXml.FileName = "" Then
            Exit Sub
        End If

        Try
            ' The namespace set here stays on DsVideo after the export, so later XML written from
            ' it carries the same namespace.
            DsVideo.Namespace = "http://videobase.example/VideoBaseUpdate.htm"
            DsVideo.WriteXml(sfdXml.FileName, XmlWriteMode.WriteSchema)
            MessageBox.Show("XML file is succesfully written.")
        Catch ex As Exception
            MessageBox.Show("Could not write .xml correctly." & vbCrLf & ex.ToString, "Write Xml error.")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the dataset's contents with an XML file chosen by the user, after warning when
    ''' titles are loaded.
    ''' </summary>
    Private Sub mnuOptionsReadXml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionsReadXml.Click
        '****************************************************************************************
        'Open Xml file from selected directory
        '****************************************************************************************
        ofdReadXml.Filter = "Xml files (*.xml)|*.xml"
        If ofdReadXml.ShowDialog() <> DialogResult.OK OrElse ofdReadXml.FileName = "" Then
            Exit Sub
        End If

        If dvTitles.Count > 0 Then
            Dim myCancel As Integer
            myCancel = MessageBox.Show("Current data loaded wil be lost! (not in DataBase)", "Read Xml file", MessageBoxButtons.OKCancel)
            If myCancel = DialogResult.Cancel Then Exit Sub
        End If

        ' The dataset is cleared and Modified set before the read, so a failed read leaves empty
        ' tables marked as modified. A later update would then send those deletions.
        DsVideo.Clear()
        Modified = True
        Try
            ' The reader refuses DTDs and resolves no external resources, and the Using block
            ' closes the file even when ReadXml throws.
            Dim settings As New System.Xml.XmlReaderSettings
            settings.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            Using reader As System.Xml.XmlReader = System.Xml.XmlReader.Create(ofdReadXml.FileName, settings)
                ' ReadSchema applies the schema embedded by mnuOptionsXml_Click to the dataset's
                ' tables before the rows are loaded.
                DsVideo.ReadXml(reader, XmlReadMode.ReadSchema)
            End Using
        Catch ex As Exception
            MessageBox.Show("Could not load xml file." & vbCrLf & ex.ToString, "Read xml error")
        Finally
            ' The count label is refreshed in Finally, so it matches the tables after both a
            ' successful and a failed read.
            lblCountPrint.Text = dvTitles.Count.ToString
        End Try
    End Sub

    ''' <summary>
    ''' Shows SearchForm and acts on its result. Cancel restores the selection, No reports no match,
    ''' and Yes walks the view indexes in matches(0) to matches(mc - 1).
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        '****************************************************************************************
        'Search routine
        '****************************************************************************************
        Dim mySearch As SearchForm
        Dim mySearchNext As NextSearch
        Dim drv As DataRowView
        Dim mCount As Integer

        If dvTitles.Count = 0 Then
            MessageBox.Show("No titles here to search for!")
            Exit Sub
        End If

        ' SetX and SetY are shared values assigned before the search dialog is created.
        SetX = 100
        SetY = 20

        ' The current row is unselected so that only the matches found stand out; Cancel selects
        ' it again.
        dgTitles.UnSelect(dgTitles.CurrentRowIndex) 'deselects curr views in both titles/media grids

        mySearch = New SearchForm
        mySearch.ShowDialog()


        If mySearch.DialogResult = DialogResult.Cancel Then
            dgTitles.Select(dgTitles.CurrentRowIndex)
            Exit Sub
        End If

        If mySearch.DialogResult = DialogResult.Yes Then

            ' Each match moves grid, binding and media filter together. Between matches a
            ' NextSearch dialog asks whether to continue. For example, with mc = 3 the walk shows
            ' 0, then 1, then 2, and after the loop it selects matches(2) again.
            For mCount = 0 To mc - 1
                dgTitles.CurrentRowIndex = matches(mCount)
                Me.BindingContext(dvTitles).Position = matches(mCount)

                drv = dvTitles.Item(matches(mCount))

                dgTitles.Select(matches(mCount))
                dvMedia.RowFilter = "IDTitle = '" & drv.Item(0) & "'"
                dgMedia.DataSource = dvMedia

                ' A single match needs no NextSearch dialog, so the walk ends on it.
                If mc = 1 Then
                    Exit Sub
                End If

                mySearchNext = New NextSearch
                mySearchNext.ShowDialog()


                ' Cancel leaves the user on the current match, with grid, binding and selection
                ' set to it again.
                If mySearchNext.DialogResult = DialogResult.Cancel Then
                    dgTitles.CurrentRowIndex = matches(mCount)
                    Me.BindingContext(dvTitles).Position = matches(mCount)

                    drv = dvTitles.Item(matches(mCount))

                    dgTitles.Select(matches(mCount))

                    Exit Sub
                Else
                    'deselect
                    dgTitles.UnSelect(matches(mCount))
                End If
            Next
            dgTitles.Select(matches(mc - 1))
        End If

        If mySearch.DialogResult = DialogResult.No Then
            MessageBox.Show("No match found!")
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Passes the current title's name and ID to InfoForm through the shared curTitle and
    ''' curIDTitle fields, which must be set before ShowDialog.
    ''' </summary>
    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        '****************************************************************************************
        'Calls Info form
        '****************************************************************************************
        If dvTitles.Count > 0 Then
            Dim myInfo As InfoForm
            Dim drv As DataRowView
            myInfo = New InfoForm

            drv = CType(Me.BindingContext(dvTitles).Current, DataRowView)
            curTitle = drv.Item("Title")
            curIDTitle = drv.Item("IDTitle")

            myInfo.ShowDialog()
        Else
            MessageBox.Show("No movies, no Information!")
        End If
    End Sub

    ''' <summary>
    ''' Each tooltip is registered on the first hover over its control, not at load, so it can only
    ''' appear from that hover on.
    ''' </summary>
    Private Sub dgTitles_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTitles.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(dgTitles, "Click on headers to sort or select")
    End Sub

    Private Sub dgMedia_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgMedia.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(dgMedia, "Displays media information")
    End Sub

    Private Sub btnExit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(btnExit, "Exits program")
    End Sub

    Private Sub btnUpdate_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdate.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(btnUpdate, "Update's database")
    End Sub

    Private Sub btnDeleteRow_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteRow.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(btnDeleteRow, "Delete's selected movie")
    End Sub

    Private Sub btnNewFilm_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewFilm.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(btnNewFilm, "Adds new movies")
    End Sub

    Private Sub lblCountPrint_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCountPrint.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(lblCountPrint, "Number of movies")
    End Sub

    Private Sub btnEdit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(btnEdit, "Edits the selected movie properties")
    End Sub

    Private Sub btnSearch_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(btnSearch, "Search titles")
    End Sub

    Private Sub btnInfo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInfo.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(btnInfo, "Additional information selected movie")
    End Sub

    ''' <summary>
    ''' Builds strPrint as a fixed-width table of the titles in dvTitles, so a filter limits the
    ''' output, followed by a total. The titles appear in the view's order. It sets
    ''' dvMedia.RowFilter for each title and leaves it on the last one, so the media grid shows that
    ''' title's media afterwards.
    ''' </summary>
    Public Function Make_String()
        '****************************************************************************************
        'Helper function that loops dt & dvM and makes string with data for printing and to write
        '****************************************************************************************
        Dim TotalMovieCount As Integer
        Dim count As Integer
        Dim Pointer As Integer
        Dim tmpStore As String
        Dim mediaDownLine As String
        'Creates & Loops dt, excl. filter of title grid

        'rowcount
        TotalMovieCount = dvTitles.Count
        'Titles
        strPrint = "  Nr. :Title" & Space(45) & ":Rating:Genre      :Media:SubT. :Item's" & vbCrLf
        ' The rule under the header is 95 dashes wide.
        For count = 1 To 95
            strPrint = strPrint & "-"
        Next
        strPrint = strPrint & vbCrLf

        ' Each line is built from fixed-width fields: the ID right-aligned in 5, then " :", the
        ' title cut and padded to 50, rating padded to 6 and genre to 11. A longer rating, genre
        ' or subtitle, such as a 12-letter genre, is written whole. For example, ID 42 starts as
        ' "   42 :".
        For Pointer = 0 To (TotalMovieCount - 1)
            'ID title - 1
            strPrint = strPrint & Space(5 - Len(dvTitles.Item(Pointer).Item("IDTitle").ToString)) & dvTitles.Item(Pointer).Item("IDTitle") & " :"

            'Title - 2
            tmpStore = Strings.Left(CStr(dvTitles.Item(Pointer).Item("Title")), 50)
            strPrint = strPrint & tmpStore & Space(50 - Len(tmpStore)) & ":"
            'Rating - 3
            strPrint = strPrint & dvTitles.Item(Pointer).Item("Rating") & Space(Math.Max(0, 6 - Len(dvTitles.Item(Pointer).Item("Rating")))) & ":"
            'Genre - 4
            strPrint = strPrint & dvTitles.Item(Pointer).Item("Genre") & Space(Math.Max(0, 11 - Len(dvTitles.Item(Pointer).Item("Genre")))) & ":"

            'Media/s ready all fields
            mediaDownLine = "      :" & Space(4) & "''" & Space(44) & ":      :           :"
            dvMedia.RowFilter = "IDTitle = '" & dvTitles(Pointer)("IDTitle") & "'"
            For count = 0 To dvMedia.Count - 1
                'Print media separated by title if > 1 
                If count > 0 Then
                    ' The first media continues the title's own line; each later one starts on a
                    ' fresh line with the prefix, since every media line ends with vbCrLf.
                    strPrint = strPrint & mediaDownLine
                End If
                'Media
                strPrint = strPrint & dvMedia.Item(count).Item("Media") & Space(5 - Len(dvMedia.Item(count).Item("Media"))) & ":"
                'SubTitle
                strPrint = strPrint & dvMedia.Item(count).Item("SubTitle") & Space(Math.Max(0, 6 - Len(dvMedia.Item(count).Item("SubTitle")))) & ":"
                'Item
                strPrint = strPrint & dvMedia.Item(count).Item("Items") & vbCrLf

            Next
        Next
        ' The total is the filtered count, the same number as the loop's TotalMovieCount.
        strPrint = strPrint & vbCrLf & "Total count movies : " & dvTitles.Count.ToString
        strPrint = strPrint & vbCrLf & "VideoBase 1.6"
    End Function

    ''' <summary>
    ''' Builds StringHtm as an HTML page with one table row per media row, for the first TitleCount
    ''' titles of dvTitles. A title with several media gets several rows, with placeholder cells in
    ''' the title columns after the first. Like Make_String, it leaves dvMedia filtered on the last
    ''' title.
    ''' </summary>
    Public Function Make_HtmString(ByVal TitleCount As Integer)
        '****************************************************************************************
        'Helper function that loops dt & dvM and makes string with data for htm file
        '****************************************************************************************
        Dim count As Integer
        Dim Pointer As Integer
        'Creates & Loops dt, excl. filter of title grid

        'start of html
        Dim tmpBody As String
        ' The body tag sets the page's colours: grey background, yellow-green text and coloured
        ' links.
        tmpBody = "<body bgcolor=""#666666"" text=""#CCFF00"" link=""#33FFCC"" vlink=""#990000"" alink=""#FFFFFF"">"

        StringHtm = "<html>" & vbCrLf
        'head
        StringHtm = StringHtm & "<head>" & vbCrLf
        StringHtm = StringHtm & "<title>VideoBase Movie List</title>" & vbCrLf
        StringHtm = StringHtm & "<meta http-equiv=""Content-Type"" content=""text/html; charset=iso-8859-1"">" & vbCrLf
        StringHtm = StringHtm & "</head>" & vbCrLf
        StringHtm = StringHtm & vbCrLf
        'body
        StringHtm = StringHtm & tmpBody & vbCrLf
        StringHtm = StringHtm & "<table width=""75%"" border=""1"">" & vbCrLf
        StringHtm = StringHtm & "  <tr>" & vbCrLf
        StringHtm = StringHtm & "    <td width=""6%"">Nr.</td>" & vbCrLf
        StringHtm = StringHtm & "    <td width=""43%"">Title</td>" & vbCrLf
        StringHtm = StringHtm & "    <td width=""11%"">Rating</td>" & vbCrLf
        StringHtm = StringHtm & "    <td width=""7%"">Genre</td>" & vbCrLf
        StringHtm = StringHtm & "    <td width=""8%"">Media</td>" & vbCrLf
        StringHtm = StringHtm & "    <td width=""13%"">SubT.</td>" & vbCrLf
        StringHtm = StringHtm & "    <td width=""12%"">Items</td>" & vbCrLf
        StringHtm = StringHtm & "  </tr>" & vbCrLf

        ' TitleCount comes from the caller, which passes dvTitles.Count, so every title in the
        ' filtered view is written.
        For Pointer = 0 To (TitleCount - 1)
            StringHtm = StringHtm & "  <tr>" & vbCrLf
            StringHtm = StringHtm & "    <td width=""6%"">" & vbCrLf
            'ID title - 1
            StringHtm = StringHtm & "      <div align=""right"">" & dvTitles.Item(Pointer).Item("IDTitle") & "</div>" & vbCrLf
            StringHtm = StringHtm & "    </td>" & vbCrLf
            'Title - 2
            StringHtm = StringHtm & "    <td width=""43%"">" & Strings.Left(CStr(dvTitles.Item(Pointer).Item("Title")), 50) & "</td>" & vbCrLf
            'Rating - 3
            StringHtm = StringHtm & "    <td width=""11%"">" & dvTitles.Item(Pointer).Item("Rating") & "</td>" & vbCrLf
            'Genre - 4
            StringHtm = StringHtm & "    <td width=""7%"">" & dvTitles.Item(Pointer).Item("Genre") & "</td>" & vbCrLf

            'Media/s ready all fields
            dvMedia.RowFilter = "IDTitle = '" & dvTitles.Item(Pointer).Item("IDTitle") & "'" & vbCrLf
            For count = 0 To dvMedia.Count - 1
                'Print media separated by title if > 1 
                If count > 0 Then
                    ' Later media rows repeat the first four cells with a single quote mark each,
                    ' so the media columns stay under their headers.
                    StringHtm = StringHtm & "  <tr>" & vbCrLf
                    StringHtm = StringHtm & "    <td width=""6%"">" & vbCrLf
                    StringHtm = StringHtm & "      <div align=""right"">'</div>" & vbCrLf
                    StringHtm = StringHtm & "    </td>" & vbCrLf
                    StringHtm = StringHtm & "    <td width=""43%"">'" & vbCrLf & "</td>" & vbCrLf
                    StringHtm = StringHtm & "    <td width=""11%"">'</td>" & vbCrLf
                    StringHtm = StringHtm & "    <td width=""7%"">'</td>" & vbCrLf
                End If
                'Media
                StringHtm = StringHtm & "    <td width=""8%"">" & dvMedia.Item(count).Item("Media") & "</td>" & vbCrLf
                'SubTitle
                StringHtm = StringHtm & "    <td width=""13%"">" & dvMedia.Item(count).Item("SubTitle") & "</td>" & vbCrLf
                'Item
                StringHtm = StringHtm & "    <td width=""12%"">" & dvMedia.Item(count).Item("Items") & "</td>" & vbCrLf
                StringHtm = StringHtm & " </tr>" & vbCrLf
            Next
            ' A title without media ends its row here.
            If dvMedia.Count = 0 Then StringHtm = StringHtm & " </tr>" & vbCrLf
        Next
        StringHtm = StringHtm & "</table>" & vbCrLf
        ' The total uses dvTitles.Count directly, not TitleCount.
        StringHtm = StringHtm & "<p>Total film count : " & dvTitles.Count.ToString & "</p>" & vbCrLf
        StringHtm = StringHtm & "<p>VideoBase 1.6</p>"
        StringHtm = StringHtm & "</body>" & vbCrLf
        StringHtm = StringHtm & "</html>" & vbCrLf
    End Function

    ''' <summary>
    ''' Shows the Filter dialog, then either clears the title filter or builds one from the shared
    ''' selection arrays. The filter is one expression of three OR groups joined by AND: genres,
    ''' ratings, and the IDs of titles that have a media with a selected subtitle.
    ''' </summary>
    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        '****************************************************************************************
        'Filters selected items. Very DANGEROUS!!! Could really mess the page up
        '****************************************************************************************
        Dim rTitle As String
        Dim rMedia As String
        Dim rRating As String
        Dim myFilter As Filter
        Dim n, p, t As Integer

        'Is CANCEL?
        myFilter = New Filter
        myFilter.ShowDialog()

        If myFilter.DialogResult = DialogResult.Cancel Then Exit Sub

        ' When Filterset is False after the dialog, the filter is cleared and all titles come
        ' back.
        If Filterset = False Then
            lblFilter.Text = "Filter not set"
            dvTitles.RowFilter = Nothing
            lblCountPrint.Text = dvTitles.Count.ToString
            dgTitles.DataSource = dvTitles
        Else
            lblFilter.Text = "Filter is set"


            'Filtering genre,rating & Media
            For n = 0 To cntGenre - 1
                If n = cntGenre - 1 Then
                    ' Single quotes are doubled as the DataView expression syntax requires. For
                    ' example, Drama and Sci'Fi give "Genre = 'Drama' OR Genre = 'Sci''Fi'".
                    rTitle = rTitle & "Genre = '" & Replace(filGenre(n), "'", "''") & "'"
                Else
                    rTitle = rTitle & "Genre = '" & Replace(filGenre(n), "'", "''") & "' OR "
                End If
            Next

            For n = 0 To cntRating - 1
                If n = cntRating - 1 Then
                    rRating = rRating & "Rating = '" & Replace(filRating(n), "'", "''") & "'"
                Else
                    rRating = rRating & "Rating = '" & Replace(filRating(n), "'", "''") & "' OR "
                End If
            Next

            'Filtering media with subtitle

            For n = 0 To cntMedia - 1
                ' Every media row is checked through the unfiltered dvFilMedia, and a title may be
                ' listed once per matching media row. The repeats only add redundant OR terms.
                For p = 0 To dvFilMedia.Count - 1
                    If filMedia(n) = dvFilMedia.Item(p).Item("Media") Then
                        For t = 0 To cntSubTitle - 1
                            If filSubTitle(t) = dvFilMedia.Item(p).Item("SubTitle") Then
                                rMedia = rMedia & "IDTitle = '" & dvFilMedia.Item(p).Item("IDTitle") & "' OR "
                            End If
                        Next
                    End If
                Next
            Next

            ' In Visual Basic a string equals Nothing when it is Nothing or empty, so this covers
            ' the case where no media row matched.
            If rMedia = Nothing Then
                MessageBox.Show("There is not one movie matching your selection, please reset filter!")
            Else
                ' The trailing " OR " is 4 characters, so cutting 4 from the end leaves a complete
                ' expression.
                rMedia = Strings.Left(rMedia, Len(rMedia) - 4)

                ' For example, one genre, one rating and two matching titles give "(Genre =
                ' 'Drama') AND (Rating = '12') AND (IDTitle = '3' OR IDTitle = '8')".
                dvTitles.RowFilter = "(" & rTitle & ") AND (" & rRating & ") AND (" & rMedia & ")"
            End If

            'Replace data in available titles grid
            dgTitles.DataSource = dvTitles
            lblCountPrint.Text = dvTitles.Count.ToString
        End If
    End Sub

    ''' <summary>
    ''' ReportForm is shown modally; nothing on this form changes when it closes.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        '****************************************************************************************
        'Calls Report form for whole database report
        '****************************************************************************************
        Dim myReport As ReportForm
        myReport = New ReportForm
        myReport.ShowDialog()
    End Sub

    Private Sub btnFilter_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilter.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(btnFilter, "Set filter options for view and print")
    End Sub

    Private Sub btnReport_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReport.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(btnReport, "Makes a report of whole database for view and print")
    End Sub

    Private Sub lblFilter_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFilter.MouseHover
        '****************************************************************************************
        '*****Tooltip!!
        '****************************************************************************************
        ToolTip1.SetToolTip(lblFilter, "Shows if filter is set or not")
    End Sub

    ''' <summary>
    ''' The page address comes from the CommentPage entry in the application's configuration file,
    ''' and Process.Start hands it to the default handler.
    ''' </summary>
    Private Sub mnuHelpCom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuHelpCom.Click
        '****************************************************************************************
        'Opens the comment/request/bug report page.
        '****************************************************************************************
        Process.Start(Configuration.ConfigurationManager.AppSettings("CommentPage"))
    End Sub

    ''' <summary>
    ''' Redraws the heading texts and frames on every paint. The coordinates are fixed pixel
    ''' positions matching the designer layout of the controls.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        'Draws the title texts and frames on the form background.
        Dim g As Graphics = e.Graphics
        ' The brush spans the client area, so each text takes its colour from where it sits in the
        ' violet-to-purple gradient.
        Dim LBrush As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.Violet, Color.Purple, LinearGradientMode.Horizontal)

        Dim f As New Font("Comic Sans MS", 24)
        Dim f2 As New Font("Comic Sans MS", 12)

        g.DrawRectangle(Pens.SteelBlue, 342, 5, 160, 31)
        g.DrawRectangle(Pens.SteelBlue, 520, 38, 94, 305)
        g.DrawRectangle(Pens.Black, 517, 35, 100, 311)
        g.DrawString("VideoBase", f, LBrush, 140, 0)
        g.DrawString("select", f2, LBrush, 52, 20)
        g.DrawString("sort->", f2, LBrush, 2, 63)
        g.DrawString("movie count:", f2, LBrush, 344, 7)
        ' The brush and both fonts are made anew on each paint and released before the handler
        ' returns.
        LBrush.Dispose()
        f.Dispose()
        f2.Dispose()
    End Sub

    Private Sub MenuContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuContact.Click
        ' The mailto address opens a new message in the default mail program.
        Process.Start("mailto:author@videobase.example")
    End Sub

    Private Sub mnuDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDonate.Click
        ' Opens the donation page in the default browser with the recipient, item name and
        ' currency set in the query string.
        Process.Start("https://www.paypal.com/xclick/business=author%40videobase.example&item_name=Donate&item_number=Donate&no_note=1&currency_code=EUR")
    End Sub

End Class
