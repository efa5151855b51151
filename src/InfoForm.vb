''' <summary>
''' A form for viewing and editing the stored info for the one title held in curIDTitle and
''' curTitle. On load it fills the Info table, filters a view down to that title's rows, and binds
''' the text boxes to the view's current row. Saving builds a fresh row from the text boxes, deletes
''' any existing row, adds the new one, writes the table back through daInfo and closes the form
''' with Yes. A button opens the imdb site, on a title page when a seven-character number is
''' entered.
''' </summary>
Public Class InfoForm
    ''' <summary>
    ''' Load sets this view's table and filter, and btnReturn_Click relies on that filter to find
    ''' the title's existing row.
    ''' </summary>
    Dim dvInfo As New DataView

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub InfoForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bmp As New Bitmap(700, 500)
        ' The gradient spans the client area, while the bitmap is always filled at 700 by 500.
        Dim lBlue As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.BlueViolet, Color.LightBlue, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.FillRectangle(lBlue, 0, 0, 700, 500)
        g.Dispose()
        lBlue.Dispose()
        Me.BackgroundImage = bmp

        txtTitle.Text = curTitle
        ' The whole Info table is loaded, and only the view below narrows it to one title.
        Me.daInfo.Fill(DsInfo1)
        dvInfo.Table = DsInfo1.Info
        ' The ID is compared as quoted text, so the view holds only rows whose IDTitle equals
        ' curIDTitle.
        dvInfo.RowFilter = "IDTitle = '" & curIDTitle & "'"
        ' fields binden met controls
        Dim blnImdb As New Binding("Text", dvInfo, "Imdb")
        Dim blnDirector As New Binding("Text", dvInfo, "Director")
        Dim blnAuthor As New Binding("Text", dvInfo, "Author")
        Dim blnScreenwriter As New Binding("Text", dvInfo, "ScreenWriter")
        Dim blnMainActorOne As New Binding("Text", dvInfo, "Main Actor One")
        Dim blnMainActorTwo As New Binding("Text", dvInfo, "Main Actor Two")
        Dim blnMainActorThree As New Binding("Text", dvInfo, "Main Actor Three")
        Dim blnLength As New Binding("Text", dvInfo, "Length")

        txtImdb.DataBindings.Add(blnImdb)
        txtDirector.DataBindings.Add(blnDirector)
        txtAuthor.DataBindings.Add(blnAuthor)
        txtScreenwriter.DataBindings.Add(blnScreenwriter)
        txtActorOne.DataBindings.Add(blnMainActorOne)
        txtActorTwo.DataBindings.Add(blnMainActorTwo)
        txtActorThree.DataBindings.Add(blnMainActorThree)
        txtLength.DataBindings.Add(blnLength)
        ' set msg if n copy/paste
        If txtImdb.Text = String.Empty Then
            lblCopy.Text = "Tip : use copy/paste to get info on imdb site"
        End If
    End Sub
    ''' <summary>
    ''' Saving replaces the row rather than editing it, so every field is taken from the text boxes.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Dim dvRow As DataRowView
        Dim rowInfo As DataRow = Me.DsInfo1.Info.NewRow
        rowInfo("IDTitle") = curIDTitle
        rowInfo("Imdb") = Me.txtImdb.Text
        rowInfo("Director") = Me.txtDirector.Text
        rowInfo("Author") = Me.txtAuthor.Text
        rowInfo("ScreenWriter") = Me.txtScreenwriter.Text
        rowInfo("Main Actor One") = Me.txtActorOne.Text
        rowInfo("Main Actor Two") = Me.txtActorTwo.Text
        rowInfo("Main Actor Three") = Me.txtActorThree.Text
        rowInfo("Length") = Me.txtLength.Text

        ' The text values are copied into rowInfo before the bound current row is deleted, and a
        ' title with no info yet skips the delete.
        If dvInfo.Count > 0 Then
            dvRow = CType(BindingContext(dvInfo).Current, DataRowView)
            dvRow.Delete()
        End If
        Me.DsInfo1.Info.AddInfoRow(rowInfo)
        ' Update sends both the deletion and the new row to the database.
        Me.daInfo.Update(DsInfo1.Info)
        Me.DialogResult = DialogResult.Yes
    End Sub

    Private Sub btnImbdLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImbdLink.Click
        Dim strUrl As String
        Dim strQuestion As String

        ' to make sure that the ? is in the url
        strUrl = "http://us.imdb.com/"

        ' For example, 0123456 gives the base address plus Title?0123456, while any other length,
        ' empty included, opens the home page.
        If txtImdb.Text.Length <> 7 Then
            strQuestion = ""
        Else
            strQuestion = "Title?" & txtImdb.Text
        End If

        strUrl = strUrl & strQuestion
        ' maak verbinding met de website
        System.Diagnostics.Process.Start(strUrl)
    End Sub

    Private Sub txtImdb_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtImdb.MouseHover
        ToolTip1.SetToolTip(txtImdb, "Enter imdb number, or leave blank to go to imdb" & vbCrLf & "Find imdb number after ? in URL")
    End Sub

    Private Sub btnReturn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.MouseHover
        ToolTip1.SetToolTip(btnReturn, "Save changes and return to main")
    End Sub

    Private Sub btnImbdLink_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImbdLink.MouseHover
        ToolTip1.SetToolTip(btnImbdLink, "Go to imdb site for more info")
    End Sub
End Class
