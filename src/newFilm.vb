' A dialog for adding a new film or editing an existing one. Load paints a gradient background,
' fills the lookup combo boxes from four data adapters, and in edit mode copies the current title,
' rating, genre and media rows onto the controls. check validates the controls and writes them
' back into nTitle, nRating, nGenre and the seven-row newMedia array, setting Restart when the
' dialog has to stay open. Ready, Next and Cancel close the form with OK, Yes or Cancel. Ready and
' Next do so only after check passes.
Imports VideoBaseTwo.Module1
Public Class newFilm

    ''' <summary>
    ''' Set by check. True means validation failed and a message was shown, so the button handlers
    ''' return without setting DialogResult and the form stays open.
    ''' </summary>
    Private Restart As Boolean

    ''' <summary>
    ''' The arguments are not stored. Load and check read and write nTitle, nRating, nGenre,
    ''' newMedia and Edit as names outside this constructor.
    ''' </summary>
    Public Sub New(ByVal newMedia, ByVal nTitle, ByVal ngenre, ByVal nrating, ByVal edit)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Assigning DialogResult on a form shown modally closes it and hands this value to the
        ' code that showed it.
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnReady_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReady.Click
        ' check must run first so Restart reflects the current controls. OK is returned only once
        ' the title, at least one medium, and every ticked medium's subtitle and item are filled.
        check()
        If Restart Then Exit Sub
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        clearForm()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        check()
        If Restart Then Exit Sub
        ' Yes marks save-and-continue as distinct from OK. This button is disabled in edit mode,
        ' so Yes comes back only when adding.
        DialogResult = DialogResult.Yes
    End Sub

    Private Sub newFilm_Load( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles MyBase.Load

        ' Create a bitmap to hold the image
        Dim img As New Bitmap(700, 500)
        ' Create a linear gradient brush for coloring the image background
        Dim br As New Drawing2D.LinearGradientBrush( _
        MyBase.ClientRectangle, Color.BlueViolet, _
        Color.LightBlue, Drawing2D.LinearGradientMode.Horizontal)
        ' Create a graphics object from the bitmap image
        Dim g As Graphics = Graphics.FromImage(img)
        ' Fill the bitmap with a gradient
        g.FillRectangle(br, 0, 0, 700, 500)
        ' The brush spans the form's client rectangle, not the 700 by 500 bitmap, so the colour
        ' runs from BlueViolet at the left to LightBlue across the client width. The graphics
        ' object and brush are released once the fill is done, while the bitmap lives on as the
        ' background image.
        g.Dispose()
        br.Dispose()
        ' Paint the gradient onto the form
        Me.BackgroundImage = img

        ' The working directory is switched to appDir only for the four Fill calls and then
        ' restored from currDir.
        currDir = System.IO.Directory.GetCurrentDirectory
        System.IO.Directory.SetCurrentDirectory(appDir)
        Dim i As Integer
        Dim mi, ms As Integer
        ' Each table's first column supplies the combo box entries added below.
        daGenreType.Fill(DsType1.GenreType)
        daRatingType.Fill(DsType1.RatingType)
        daSubtitleType.Fill(DsType1.SubTitleType)
        daItemType.Fill(DsType1.ItemType)
        ' Text is blanked before items are added, so neither combo shows a value when adding a
        ' film.
        cmbRating.Text = ""
        cmbGenre.Text = ""
        System.IO.Directory.SetCurrentDirectory(currDir)

        For i = 0 To DsType1.RatingType.Count - 1
            cmbRating.Items.Add(DsType1.RatingType.Rows(i).Item(0))
        Next

        For i = 0 To DsType1.GenreType.Count - 1
            cmbGenre.Items.Add(DsType1.GenreType.Rows(i).Item(0))
        Next

        ' The same subtitle list goes into all seven per-format subtitle boxes, and the item list
        ' below is handled the same way.
        With DsType1.SubTitleType
            For i = 0 To .Count - 1
                cmbSubCam.Items.Add(.Rows(i).Item(0))
                cmbSubDivX.Items.Add(.Rows(i).Item(0))
                cmbSubDVD.Items.Add(.Rows(i).Item(0))
                cmbSubSVCD.Items.Add(.Rows(i).Item(0))
                cmbSubVCD.Items.Add(.Rows(i).Item(0))
                cmbSubVHS.Items.Add(.Rows(i).Item(0))
                cmbSubDVDR.Items.Add(.Rows(i).Item(0))
            Next
        End With

        With DsType1.ItemType
            For i = 0 To .Count - 1
                cmbItemCam.Items.Add(.Rows(i).Item(0))
                cmbItemDivX.Items.Add(.Rows(i).Item(0))
                cmbItemDVD.Items.Add(.Rows(i).Item(0))
                cmbItemSVCD.Items.Add(.Rows(i).Item(0))
                cmbItemVCD.Items.Add(.Rows(i).Item(0))
                cmbItemVHS.Items.Add(.Rows(i).Item(0))
                cmbItemDVDR.Items.Add(.Rows(i).Item(0))
            Next
        End With

        ' In edit mode the existing record is copied onto the controls. For example, a row whose
        ' first column is DVD ticks chkDVD and puts its second and third columns into cmbSubDVD
        ' and cmbItemDVD.
        If Edit Then
            lblTitleHead.Text = "Edit Film Data"
            btnNext.Enabled = False
            txtTitle.Text = nTitle
            cmbRating.Text = nRating
            cmbGenre.Text = nGenre
            ' Rows are matched by format name, not by position, and each matched row is blanked
            ' after its values are copied.
            For i = 0 To MediaCount - 1
                If newMedia(i, 0) = "Cam" Then
                    chkCam.Checked = True
                    cmbSubCam.Text = newMedia(i, 1)
                    cmbItemCam.Text = newMedia(i, 2)
                    emptyMedia(i)
                End If
                If newMedia(i, 0) = "DivX" Then
                    chkDivX.Checked = True
                    cmbSubDivX.Text = newMedia(i, 1)
                    cmbItemDivX.Text = newMedia(i, 2)
                    emptyMedia(i)
                End If
                If newMedia(i, 0) = "DVD" Then
                    chkDVD.Checked = True
                    cmbSubDVD.Text = newMedia(i, 1)
                    cmbItemDVD.Text = newMedia(i, 2)
                    emptyMedia(i)
                End If
                If newMedia(i, 0) = "SVCD" Then
                    chkSVCD.Checked = True
                    cmbSubSVCD.Text = newMedia(i, 1)
                    cmbItemSVCD.Text = newMedia(i, 2)
                    emptyMedia(i)
                End If
                If newMedia(i, 0) = "VCD" Then
                    chkVCD.Checked = True
                    cmbSubVCD.Text = newMedia(i, 1)
                    cmbItemVCD.Text = newMedia(i, 2)
                    emptyMedia(i)
                End If
                If newMedia(i, 0) = "VHS" Then
                    chkVHS.Checked = True
                    cmbSubVHS.Text = newMedia(i, 1)
                    cmbItemVHS.Text = newMedia(i, 2)
                    emptyMedia(i)
                End If
                If newMedia(i, 0) = "DVD R" Then
                    chkDVDR.Checked = True
                    cmbSubDVDR.Text = newMedia(i, 1)
                    cmbItemDVDR.Text = newMedia(i, 2)
                    emptyMedia(i)
                End If
            Next
            ' All seven rows are blanked afterwards, so newMedia holds nothing until check
            ' rebuilds it from the controls.
            For mi = 0 To 6
                For ms = 0 To 2
                    newMedia(mi, ms) = ""
                Next
            Next
        Else
            lblTitleHead.Text = "Add New Film"
            btnNext.Enabled = True
        End If

    End Sub
#Region "Validation"

    ''' <summary>
    ''' Validation stops at the first problem it finds, shows a message and sets Restart. The order
    ''' is title, then at least one ticked medium, then each ticked medium from Cam to DVD R.
    ''' </summary>
    Private Sub check()
        'check for empty data in arrays nTitle, nRating, nGenre, newMedia 
        If txtTitle.Text = "" Then
            MessageBox.Show("No Title entered!")
            Restart = True
            Exit Sub
        End If

        If chkCam.Checked Or chkDivX.Checked Or chkDVD.Checked Or chkSVCD.Checked Or chkVCD.Checked Or chkVHS.Checked Or chkDVDR.Checked Then
        Else
            MessageBox.Show("Not a single media is checked!")
            Restart = True
            Exit Sub
        End If

        ' Title, rating and genre are written before the media checks run. Rating and genre are
        ' not required to be filled.
        nTitle = txtTitle.Text
        nRating = cmbRating.Text
        nGenre = cmbGenre.Text

        ' Only the formats ticked now are stored, so every row is blanked first.
        Dim mi As Integer
        For mi = 0 To 6
            emptyMedia(mi)
        Next

        If chkCam.Checked Then
            ' If either the subtitle or the item text is empty, the check for this format fails.
            If cmbSubCam.Text = "" Or cmbItemCam.Text = "" Then
                MessageBox.Show("Fill SubTitle and Item for Cam!")
                Restart = True
                Exit Sub
            End If
            ' Each format has a fixed row: Cam 0, DivX 1, DVD 2, SVCD 3, VCD 4, VHS 5, DVD R 6.
            newMedia(0, 0) = "Cam"
            newMedia(0, 1) = cmbSubCam.Text
            newMedia(0, 2) = cmbItemCam.Text
        End If

        If chkDivX.Checked Then
            If cmbSubDivX.Text = "" Or cmbItemDivX.Text = "" Then
                MessageBox.Show("Fill SubTitle and Item for DivX!")
                Restart = True
                Exit Sub
            End If
            newMedia(1, 0) = "DivX"
            newMedia(1, 1) = cmbSubDivX.Text
            newMedia(1, 2) = cmbItemDivX.Text
        End If

        If chkDVD.Checked Then
            If cmbSubDVD.Text = "" Or cmbItemDVD.Text = "" Then
                MessageBox.Show("Fill SubTitle and Item for DVD!")
                Restart = True
                Exit Sub
            End If
            newMedia(2, 0) = "DVD"
            newMedia(2, 1) = cmbSubDVD.Text
            newMedia(2, 2) = cmbItemDVD.Text
        End If

        If chkSVCD.Checked Then
            If cmbSubSVCD.Text = "" Or cmbItemSVCD.Text = "" Then
                MessageBox.Show("Fill SubTitle and Item for SVCD!")
                Restart = True
                Exit Sub
            End If
            newMedia(3, 0) = "SVCD"
            newMedia(3, 1) = cmbSubSVCD.Text
            newMedia(3, 2) = cmbItemSVCD.Text
        End If

        If chkVCD.Checked Then
            If cmbSubVCD.Text = "" Or cmbItemVCD.Text = "" Then
                MessageBox.Show("Fill SubTitle and Item for VCD!")
                Restart = True
                Exit Sub
            End If
            newMedia(4, 0) = "VCD"
            newMedia(4, 1) = cmbSubVCD.Text
            newMedia(4, 2) = cmbItemVCD.Text
        End If

        If chkVHS.Checked Then
            If cmbSubVHS.Text = "" Or cmbItemVHS.Text = "" Then
                MessageBox.Show("Fill SubTitle and Item for VHS!")
                Restart = True
                Exit Sub
            End If
            newMedia(5, 0) = "VHS"
            newMedia(5, 1) = cmbSubVHS.Text
            newMedia(5, 2) = cmbItemVHS.Text
        End If

        If chkDVDR.Checked Then
            If cmbSubDVDR.Text = "" Or cmbItemDVDR.Text = "" Then
                MessageBox.Show("Fill SubTitle and Item for DVD R!")
                Restart = True
                Exit Sub
            End If
            newMedia(6, 0) = "DVD R"
            newMedia(6, 1) = cmbSubDVDR.Text
            newMedia(6, 2) = cmbItemDVDR.Text
        End If

        ' Reached only when every check above passed, so the buttons may now close the form.
        Restart = False

    End Sub
#End Region

#Region "Clear Form"

    Private Sub clearForm()
        '   clear the form
        Dim RootControl As Control
        ' Only top-level controls tagged "clear" are blanked.
        For Each RootControl In Controls
            If RootControl.Tag = "clear" Then RootControl.Text = ""
        Next
        ' The check boxes are reset here directly, so clearing them does not depend on their Tag.
        chkCam.Checked = False
        chkDivX.Checked = False
        chkDVD.Checked = False
        chkSVCD.Checked = False
        chkVCD.Checked = False
        chkVHS.Checked = False
        chkDVDR.Checked = False
        ' Focus returns to the title box, ready for the next entry.
        txtTitle.Select()
    End Sub

    ''' <summary>
    ''' Blanks the format, subtitle and item columns of row mi. Callers pass 0 to 6, the fixed rows
    ''' used in check.
    ''' </summary>
    Private Sub emptyMedia(ByVal mi As Integer)
        Dim ms As Integer
        For ms = 0 To 2
            newMedia(mi, ms) = ""
        Next
    End Sub

#End Region

#Region "MouseOver"
    ''' <summary>
    ''' This tooltip is set on MouseMove and the others on MouseHover. Each call simply replaces the
    ''' button's tooltip text.
    ''' </summary>
    Private Sub btnReady_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnReady.MouseMove
        ToolTip1.SetToolTip(btnReady, "Save's entry's and returns to main")
    End Sub

    Private Sub btnCancel_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.MouseHover
        ToolTip1.SetToolTip(btnCancel, "Cancels entry's and returns to main")
    End Sub

    Private Sub btnClear_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.MouseHover
        ToolTip1.SetToolTip(btnClear, "Clear's entry's")
    End Sub

    Private Sub btnNext_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.MouseHover
        ToolTip1.SetToolTip(btnNext, "Save's entry's and clear's form for next movie")
    End Sub

#End Region

End Class
