' A dialog for editing one of three lookup tables, chosen by the table name passed to the
' constructor. On load it paints a gradient background, fills the shared dataset through the
' matching adapter, and binds the grid to that table. Delete marks the grid's current row as
' deleted. Ready writes pending changes back through the same adapter and closes with OK, while
' Cancel closes without saving.
Imports System.ComponentModel
Public Class TypeForm
    ''' <summary>
    ''' Set once in the constructor. It picks the adapter, the dataset table and the grid's
    ''' DataMember in each handler, so load and save always work on the same table.
    ''' </summary>
    Public strTable As String

    Public Sub New(ByVal labelText As String, ByVal currTable As String)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        strTable = currTable
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub
    ''' <summary>
    ''' Any name other than GenreType or RatingType falls to the subtitle adapter here, just as it
    ''' does in the load handler.
    ''' </summary>
    Private Sub btnReady_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReady.Click
        If strTable = "GenreType" Then
            ' Update sends the rows added, changed or marked deleted since Fill to the database.
            daCustomGenreType.Update(DsCustomType1, strTable)
        ElseIf strTable = "RatingType" Then
            daCustomRatingType.Update(DsCustomType1, strTable)
        Else
            daCustomSubTitleType.Update(DsCustomType1, strTable)
        End If
        DialogResult = DialogResult.OK
    End Sub
    Private Sub TypeForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim BackgroundPic As New Bitmap(700, 500)
        ' The brush spans the client rectangle, while the bitmap is a fixed 700 by 500, so the
        ' gradient follows the form's size.
        Dim bgGrad As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.BlueViolet, Color.LightBlue, Drawing2D.LinearGradientMode.Horizontal)
        Dim g As Graphics
        g = Graphics.FromImage(BackgroundPic)

        g.FillRectangle(bgGrad, 0, 0, 700, 500)
        g.Dispose()
        bgGrad.Dispose()
        Me.BackgroundImage = BackgroundPic

        If strTable = "GenreType" Then
            Me.daCustomGenreType.Fill(Me.DsCustomType1, strTable)
        ElseIf strTable = "RatingType" Then
            Me.daCustomRatingType.Fill(Me.DsCustomType1, strTable)
        Else
            Me.daCustomSubTitleType.Fill(Me.DsCustomType1, strTable)
        End If
        dgType.DataMember = strTable
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim BindManager As BindingManagerBase
        BindManager = Me.BindingContext.Item(Me.DsCustomType1, strTable)
        ' Position is -1 when the bound table has no visible rows, for example after every row has
        ' been deleted.
        If BindManager.Position < 0 Then
            MessageBox.Show("No more type's to delete.")
            Exit Sub
        End If
        Dim drvMyView As DataRowView
        Dim drMyRow As DataRow
        drvMyView = BindManager.Current
        drMyRow = drvMyView.Row
        ' This only marks the row. It leaves the database only when Ready calls Update.
        drMyRow.Delete()
    End Sub
    Private Sub btnReady_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReady.MouseHover
        ToolTip1.SetToolTip(btnReady, "Save's changes and go back to main")
    End Sub
    Private Sub btnCancel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseHover
        ToolTip1.SetToolTip(btnCancel, "Ignore changes and go back to main")
    End Sub
    Private Sub btnDelete_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.MouseHover
        ToolTip1.SetToolTip(btnDelete, "Delete's selected row-type")
    End Sub
    Private Sub dgType_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgType.MouseHover
        ToolTip1.SetToolTip(dgType, "Select and change/delete, or append type's")
    End Sub
End Class
