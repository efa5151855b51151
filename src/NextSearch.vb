' Shows the current search string in a small dialog and lets the user go on to the next match
' (DialogResult Yes) or stop (Cancel). Module1.SetX and SetY carry its screen position between
' dialogs: loading places the form there, and Next stores where the user left it, so the next
' dialog reopens at the same spot.
Imports System.Drawing.Drawing2D
Public Class NextSearch

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnSStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSStop.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnSNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSNext.Click
        ' Only Next saves the position; Stop keeps the last saved one.
        Module1.SetX = Me.Location.X
        Module1.SetY = Me.Location.Y
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub NextSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bm As New Bitmap(700, 500)
        Dim lgb As New LinearGradientBrush(Me.ClientRectangle, Color.BlueViolet, Color.LightBlue, LinearGradientMode.Horizontal)
        ' The gradient is painted once into the bitmap at load. The brush and Graphics are then
        ' disposed, while the bitmap stays in use as the background.
        Dim g As Graphics = Graphics.FromImage(bm)
        g.FillRectangle(lgb, 0, 0, 700, 500)
        g.Dispose()
        lgb.Dispose()
        Me.BackgroundImage = bm
        Me.lblstrSearch.Text = Module1.strSearch
        ' The saved position takes effect here.
        Me.Location = New Point(Module1.SetX, Module1.SetY)
        ' Mono takes the caption off the designed client height of a form without a ControlBox, which
        ' hides Next and Stop, so the designer's height is set again.
        Me.ClientSize = New Size(Me.ClientSize.Width, 80)
    End Sub

    Private Sub btnSNext_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSNext.MouseHover
        ToolTip1.SetToolTip(btnSNext, "Go to next found movie")
    End Sub

    Private Sub btnSStop_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSStop.MouseHover
        ToolTip1.SetToolTip(btnSStop, "Stop searching")
    End Sub

    Private Sub lblstrSearch_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblstrSearch.MouseHover
        ToolTip1.SetToolTip(lblstrSearch, "String to search for in titles")
    End Sub
End Class
