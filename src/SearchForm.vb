' Shows a search dialog that finds titles sounding like the entered words. On search, the text and
' each title in dvTitles are split into space-separated words, and each word is turned into a
' phonetic code by stringSound. A title matches when every search word's code equals the code of
' some word in it; its row index is appended to matches, with mc counting entries. The dialog
' closes with Yes if anything matched and No if not, or OK from the stop button. strSearch keeps
' the last text so Load can show it again.
Option Strict On
Option Explicit On 

Imports Microsoft.VisualBasic
Imports System.ComponentModel

Public Class SearchForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub SearchForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The gradient is drawn once into a bitmap that becomes the background image; only the
        ' graphics and brush are disposed, since the bitmap stays in use.
        Dim bmp As New Bitmap(700, 500)
        Dim br As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, Color.BlueViolet, Color.LightBlue, System.Drawing.Drawing2D.LinearGradientMode.Horizontal)
        Dim gBm As Graphics = Graphics.FromImage(bmp)
        gBm.FillRectangle(br, 0, 0, 700, 500)
        gBm.Dispose()
        br.Dispose()
        Me.BackgroundImage = bmp

        ' The upper bound Count gives Count + 1 slots, enough even if every title matches; mc is
        ' reset below, so each opening starts filling at 0.
        ReDim Module1.matches(Module1.dvTitles.Count)

        If strSearch <> String.Empty Then
            txtSearch.Text = strSearch
        End If
        mc = 0
    End Sub

    Private Sub btnSearchF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchF.Click
        Dim i, j, k As Integer
        Dim str1, str2 As stringSound
        Dim stitle As String
        Dim num As Integer
        Dim ostr As String
        Dim ss As Integer

        Dim astrF() As String
        Dim astrD() As String

        ' Stored before the empty check, so the next Load shows whatever was typed.
        strSearch = txtSearch.Text
        ' A text of spaces alone has no word to look for either.
        If Trim(strSearch) = String.Empty Then
            Return
        End If

        strSearch = LTrim(strSearch)
        ' Without this, a trailing space would leave an empty last word at astrF(i) below, which
        ' no title word could match.
        strSearch = RTrim(strSearch)
        ' A text of n characters holds at most n words, so astrF has room for every word.
        ReDim astrF(Len(strSearch))

        ' A space ends a word; further spaces in a row are skipped, so no word is empty.
        For k = 1 To Len(strSearch)
            If Mid(strSearch, k, 1) = " " And ostr <> "" Then
                astrF(i) = ostr
                i += 1
                ostr = ""
            End If
            If Mid(strSearch, k, 1) <> " " Then
                ostr += Mid(strSearch, k, 1)
            End If
        Next

        ' The last word has no space after it; i ends as the last word's index, so "red car" gives
        ' i = 1.
        astrF(i) = ostr

        num = dvTitles.Count

        For C = 0 To num - 1
            ' Indexes stored in matches are positions in dvTitles, in the view's order.
            stitle = CStr(dvTitles.Item(C).Item("Title"))
            ReDim astrD(Len(stitle))
            ostr = ""

            ' Unlike the search text, every space ends a word here, so two spaces in a row give an
            ' empty word.
            For k = 1 To Len(stitle)
                If Mid(stitle, k, 1) = " " Then
                    astrD(j) = ostr
                    j += 1
                    ostr = ""
                End If
                If Mid(stitle, k, 1) <> " " Then
                    ostr += Mid(stitle, k, 1)
                End If
            Next

            astrD(j) = ostr


            str1 = New stringSound
            str2 = New stringSound

            ' The inner loop stops at the first title word with an equal code, so each search word
            ' adds at most 1 to ss.
            For s As Integer = 0 To i
                str1.search(astrF(s))
                For t As Integer = 0 To j
                    str2.search(astrD(t))
                    If str1.S = str2.S Then
                        ss += 1
                        Exit For
                    End If
                Next
            Next

            ' All words found: for "red car", ss must reach 2.
            If ss = i + 1 Then
                matches(Module1.mc) = C
                Module1.mc += 1
                ss = 0
            End If

            ss = 0
            ' astrD is made anew for each title; only entries 0 to j are read.
            j = 0

        Next
        ' Setting DialogResult closes the modal form; Yes tells the caller matches holds mc
        ' results.
        If Module1.mc > 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        Else
            Me.DialogResult = Windows.Forms.DialogResult.No
        End If
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        ' OK closes without searching, so it can be told apart from Yes and No.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub txtSearch_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.MouseHover
        ToolTip1.SetToolTip(txtSearch, "Enter string argument for searching in titles")
    End Sub

    Private Sub btnStop_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.MouseHover
        ToolTip1.SetToolTip(btnStop, "Go back to main")
    End Sub

    Private Sub btnSearchF_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchF.MouseHover
        ToolTip1.SetToolTip(btnSearchF, "Search for string-entry in titles")
    End Sub
End Class
