#Region " Imports "

Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Windows.Forms

#End Region
#Region " BarGraph "

Public Class BarGraph

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Dim pic As Integer
    Dim max As Integer
    Dim deler As Single
    Dim lbl(4) As String

    Dim bmpCanvas As New Bitmap(500, 320)

    Private Sub BarGraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim GraphBM As New Bitmap(750, 500)
        Dim myLGB As New LinearGradientBrush(Me.ClientRectangle, Color.BlueViolet, Color.LightBlue, LinearGradientMode.Horizontal)
        Dim gra As Graphics = Graphics.FromImage(GraphBM)
        gra.FillRectangle(myLGB, 0, 0, 750, 500)
        gra.Dispose()
        myLGB.Dispose()
        Me.BackgroundImage = GraphBM

        ' Matches the Media button, which starts checked.
        pic = 4
        lbl(1) = "Genre"
        lbl(2) = "Rating"
        lbl(3) = "SubTitle"
        lbl(4) = "Media"

        MakeGraph()

    End Sub
    'DoGraph sub ---------------------------------------------------------------------------------
    Private Sub DoGraph(ByVal pic As Integer, ByVal deler As Single)

        'Smooth, frank, and aesthetically appealing graph bars
        Dim g As Graphics = Graphics.FromImage(bmpCanvas)
        g.SmoothingMode = SmoothingMode.HighQuality
        g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
        ' bmpCanvas is reused on every redraw, so the old graph must be wiped first.
        g.Clear(Color.White)

        'Draw axes on bitmap
        g.DrawLine(Pens.Gray, 50, 250, 50, 50)
        g.DrawLine(Pens.Gray, 50, 250, 450, 250)
        g.DrawLine(Pens.Gray, 50, 250, 10, 280)


        Dim BarNumber As Single

        'Add bars and category labels to bitmap (this does it all)
        For BarNumber = 0 To CC(pic) - 1
            ' Dividing by CC(pic) / 5 fits any number of bars into the width of five 75 px slots.
            ' With 10 bars, bar 3 lands at 3 * 37.5 + 60 = 172.
            DrawBar(g, BAR(pic, BarNumber) / deler, BarNumber / (CC(pic) / 5), ValueBar(pic, BarNumber))
        Next

        'Figure out scale marker's location and draw
        Dim ScaleMarkY As Integer = 25 * max / deler
        g.DrawLine(Pens.Black, 47, 275 - ScaleMarkY, 53, 275 - ScaleMarkY)

        '...and display its value
        g.DrawString(max.ToString, _
                    New Font("Arial", 10), _
                    Brushes.Black, _
                    46 - (12 * Len(max.ToString)), _
                    267 - ScaleMarkY)

        'Add graph title
        Dim rectF1 As New RectangleF(0, 0, 500, 320)
        Dim stringFormat As New StringFormat
        stringFormat.Alignment = StringAlignment.Far
        stringFormat.LineAlignment = StringAlignment.Far
        g.DrawString(lbl(pic) & "Graph", _
                    New Font("Arial", 16), _
                    Brushes.Black, _
                    rectF1, _
                    stringFormat)

        'Add my label to the bitmap
        g.TranslateTransform(500 - 9, 35 + 1) 'where I'd like it to be
        g.RotateTransform(270) 'to draw it rotated by 90 degrees
        g.DrawString("VideoBase", _
                    New Font("Comic Sans MS", 5, FontStyle.Bold), _
                    Brushes.Black, _
                    0, 0)

        g.ResetTransform()

        'Add finished bitmap to form
        picGraph1.Image = bmpCanvas
        g.Dispose()

    End Sub
    'DrawBar --------------------------------------------------------------------------------------
    Private Sub DrawBar(ByVal g As Graphics, ByVal Value As Integer, ByVal BarNumber As Single, ByVal Label As String)
        Dim x As Integer
        Dim BarTop As Integer
        Dim BarBottom As Integer
        Dim BarWidth As Single
        Dim TongueWidth As Single
        Dim ShadowWidth As Single
        Dim TextX As Single
        Dim TextAngle As Single
        Dim FrontWall As Drawing2D.GraphicsPath
        Dim RightWall As Drawing2D.GraphicsPath

        'x location of bar = bar number * 75 +60 for 1st bar's gap
        x = BarNumber * 75 + 60       'making bar thicker will make the graph too crowded.  so leave it alone...
        'top of bar (bigger number - longer bar)
        BarTop = 25 * Value

        'Bottom of bar
        BarBottom = 275

        'determine widths of bars and shadow for bars
        BarWidth = 55 / (CC(pic) / 5)
        ' The tongue is the front face. The extra 20 px up to BarWidth is the slanted right wall,
        ' and all three shrink together as bars are added.
        TongueWidth = 35 / (CC(pic) / 5)
        ShadowWidth = 20 / (CC(pic) / 5)

        'Position of category labels along X axis as angled strings =
        TextX = 15 / (CC(pic) / 5)

        'Figure out at what angle to draw category labels so they'll fit in widest possible space
        'Angle is slighly less than vertical
        TextAngle = 300 - CC(pic) / 5 * 3.5    'if # of bars = 5, angle = 300 - 3.5, etc
        If TextAngle < 270 Then TextAngle = 270

        'Draw the front of the bar itself, the little tongue and the foreshadow
        g.FillRectangle(Brushes.Red, x, BarBottom - BarTop, TongueWidth, BarTop)
        'Little slanted tongue on bar
        FrontWall = New Drawing2D.GraphicsPath
        FrontWall.AddLine(x - 1, BarBottom - BarTop, x + ShadowWidth, BarBottom - BarTop - 10)
        FrontWall.AddLine(x + BarWidth, BarBottom - BarTop - 10, x + TongueWidth, BarBottom - BarTop)
        g.FillPath(Brushes.LightSalmon, FrontWall)
        'Right wall of bar
        RightWall = New Drawing2D.GraphicsPath
        RightWall.AddLine(x + TongueWidth, BarBottom - BarTop, x + BarWidth, BarBottom - BarTop - 10)
        ' With 25 px steps, this skips only zero-value bars, where the lower wall edge would rise
        ' above the bar's top.
        If BarTop > 15 Then RightWall.AddLine(x + BarWidth, BarBottom - 15, x + TongueWidth, BarBottom)
        g.FillPath(Brushes.Firebrick, RightWall)
        FrontWall.Dispose()
        RightWall.Dispose()

        'Add category label, a bit above bottom of bar
        g.TranslateTransform(x + TextX, BarBottom - BarTop - 30) 'where I'd like it to be
        g.RotateTransform(TextAngle)
        g.DrawString(Label, _
                    New Font("Arial", 10, FontStyle.Bold), _
                    Brushes.Black, _
                    0, 0)
        ' The Graphics is shared by every bar, so the transform must be reset or the next bar's
        ' label would be offset and rotated on top of this one.
        g.ResetTransform()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        DialogResult = DialogResult.OK
    End Sub

    Private Sub rbtMedia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtMedia.CheckedChanged
        ' CheckedChanged fires for the button being cleared as well, so only the newly checked one
        ' redraws.
        If rbtMedia.Checked = True Then
            pic = 4
            MakeGraph()
        End If
    End Sub

    Private Sub rbtSubTitle_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtSubTitle.CheckedChanged
        If rbtSubTitle.Checked = True Then
            pic = 3
            MakeGraph()
        End If
    End Sub

    Private Sub rbtRating_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtRating.CheckedChanged
        If rbtRating.Checked = True Then
            pic = 2
            MakeGraph()
        End If
    End Sub

    Private Sub rbtGenre_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtGenre.CheckedChanged
        If rbtGenre.Checked = True Then
            pic = 1
            MakeGraph()
        End If
    End Sub

    Private Sub MakeGraph()
        'Get maximum value of data
        Dim max As Integer
        Dim cnt As Integer
        Dim tmp As Integer
        If CC(pic) >= 0 Then
            For cnt = 0 To CC(pic)
                tmp = BAR(pic, cnt)
                ' Keeps the larger of the running max and this value, so tmp holds the maximum
                ' after the loop.
                If max > tmp Then
                    tmp = max
                End If
                max = tmp
            Next
        Else
            tmp = 1
        End If
        ' A zero maximum would make deler zero, so the scale falls back to 1.
        If tmp = 0 Then
            tmp = 1
        End If

        'Need a divider to put max value at almost top of graph
        deler = tmp / 8

        ' The local max shadows this field, so Me. is needed for DoGraph to see the scale value.
        Me.max = tmp
        DoGraph(pic, deler)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            'I need to create a new instance of a print document class to control a printer:

            Dim pd As New Printing.PrintDocument

            'And I need to add a handler procedure of type PrintPageHandler to the print document
            'class's PrintPage event, that tells the print document component what to print and how
            'to print it:

            AddHandler pd.PrintPage, AddressOf pd_PrintPage

            'And I need to customize the print document object's default page settings so my
            'bitmap doesn't print with margins:

            Dim m As New Printing.Margins(0, 0, 0, 0)

            pd.DefaultPageSettings.Margins = m

            'And I need to actually print the page!

            pd.Print()

        Catch ex As Exception
            ' Any printing failure is reported instead of closing the form.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'Print (this prints my bitmap, scaled to the page width)
    Private Sub pd_PrintPage(ByVal sender As Object, _
                            ByVal ppea As PrintPageEventArgs)

        Dim rectPrint As RectangleF = ppea.Graphics.VisibleClipBounds
        ' Mono reports an empty clip for a printer page, so the page's own bounds are used then.
        If rectPrint.IsEmpty Then rectPrint = ppea.PageBounds

        Dim srcWidth As Single = bmpCanvas.Width
        Dim srcHeight As Single = bmpCanvas.Height

        ' Scales to the printable width and keeps the aspect ratio. A width of 850 gives 1.7, so
        ' the print is 850 x 544.
        Dim ratio As Single = rectPrint.Width / srcWidth

        ppea.Graphics.DrawImage(bmpCanvas, 0.0F, 0.0F, _
                    srcWidth * ratio, _
                    srcHeight * ratio)

    End Sub
End Class
#End Region
