' Holds the program's shared state in public module fields: data views, print settings, search and
' bar arrays, filter selections, and the lookup lists for media, genre, subtitle and rating.
' Fill_strArray fills the four lookup arrays with fixed values. Until it runs, their elements are
' Nothing.
Option Strict On

Imports Microsoft.VisualBasic.Strings

Module Module1
    Public dvMedia As New DataView
    Public dvTitles As New DataView
    Public dvFilMedia As New DataView


    Public strPrint As String
    Public stringToPrint As String
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds six entries, indices 0 to 5; strGenre holds
    ''' sixteen and strSubTitle eight.
    ''' </summary>
    Public strMedia(5) As Object
    Public strGenre(15) As Object
    Public strSubTitle(7) As Object
    Public strRating(5) As Object
    Public nTitle As String
    Public nRating As String
    Public nGenre As String
    ''' <summary>
    ''' Declared bounds give seven rows of three columns each.
    ''' </summary>
    Public newMedia(6, 2) As String
    Public PrintFont As New System.Drawing.Font("MS Mincho", 8)

    Public Edit As Boolean
    Public MediaCount As Integer
    Public pSettings As New Printing.PageSettings

    Public hti As System.Windows.Forms.DataGrid.HitTestInfo
    Public Modified As Boolean
    Public selected As Boolean


    Public StringHtm As String
    Public appDir As String
    Public currDir As String
    Public Filterset As Boolean = False

    Public C As Integer
    Public mc As Integer
    Public matches() As Integer
    Public strSearch As String
    Public SetX As Integer
    Public SetY As Integer
    ''' <summary>
    ''' Five rows of 257 integers each; ValueBar has the same shape, so each value lines up with a
    ''' bar slot.
    ''' </summary>
    Public BAR(4, 256) As Integer
    Public ValueBar(4, 256) As String 'This is the start value of the bar
    Public CC(4) As Integer

    Public filGenre() As String
    Public filRating() As String
    Public filSubTitle() As String
    Public filMedia() As String
    Public cntGenre As Integer
    Public cntRating As Integer
    Public cntSubTitle As Integer
    Public cntMedia As Integer

    Public curIDTitle As String
    Public curTitle As String


    Public Sub Fill_strArray()

        strMedia(0) = "Cam" : strMedia(1) = "DivX" : strMedia(2) = "DVD"
        strMedia(3) = "SVCD" : strMedia(4) = "VCD" : strMedia(5) = "VHS"

        strGenre(0) = "War" : strGenre(1) = "Romance" : strGenre(2) = "Humor"
        strGenre(3) = "Action" : strGenre(4) = "Drama" : strGenre(5) = "Adventure"
        strGenre(6) = "Documentary" : strGenre(7) = "Detective" : strGenre(8) = "Kids"
        strGenre(9) = "Horror" : strGenre(10) = "Animation" : strGenre(11) = "Suspense"
        strGenre(12) = "Sc.Fiction" : strGenre(13) = "Musical" : strGenre(14) = "Crime"
        strGenre(15) = "Thriller"

        strSubTitle(0) = "None" : strSubTitle(1) = "Dutch" : strSubTitle(2) = "Eng"
        strSubTitle(3) = "German" : strSubTitle(4) = "French" : strSubTitle(5) = "Swed"
        strSubTitle(6) = "Nor" : strSubTitle(7) = "Other"

        ' Ratings are built cumulatively: str starts as Nothing, which & treats as no text, so
        ' each pass adds one star. J=0 stores "*" and J=5 stores six stars, filling strRating's
        ' six slots exactly.
        Dim J As Int16
        Dim str As String
        For J = 0 To 5
            str = str & "*"
            strRating(J) = str
        Next

    End Sub

End Module
