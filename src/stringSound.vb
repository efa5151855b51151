Public Class stringSound
    Public S As String
    Private numbers() As Integer = {0, 1, 2, 3, 0, 1, 2, 0, 0, 2, 2, 4, 5, 5, 0, 1, 2, 6, 2, 3, 0, 1, 0, 2, 0, 2}
    Private ws(26) As Integer
    Private c As Integer

    'Initialize soundex array mapping letters --> digits
    Public Sub New()
        For c = 0 To 25
            ws(c) = numbers(c)
        Next
    End Sub

    'Search string
    Public Sub search(ByVal istr As String)
        Dim ostr As String
        Dim li, c, lstr, lastlet, thelet As Integer
        'Uppercase original string
        ostr = istr.ToUpper

        'Length of original string
        lstr = Len(istr)

        If lstr <> 0 Then
            ' The first character is kept as typed, only uppercased.
            S = Left(ostr, 1)
            ' The first letter's own code counts as the last one, so a second letter of that code
            ' is dropped, as Schindler and Shindler both give S5346.
            li = Asc(S) - Asc("A") + 1
            If li >= 1 And li <= 26 Then lastlet = ws(li - 1) + 48 Else lastlet = 0
            If lstr > 1 Then
                For c = 2 To lstr
                    'Convert letters to corresponding digits
                    li = Asc(Mid(ostr, c, 1)) - Asc("A") + 1
                    ' Other characters are skipped and leave lastlet unchanged.
                    If li >= 1 And li <= 26 Then
                        'To digit character code
                        thelet = ws(li - 1) + 48
                        'Avoid duplicates
                        If thelet <> Asc("0") And thelet <> lastlet Then
                            S += Chr(thelet)
                        End If
                        ' A zero-coded letter between two equal codes lets that digit appear
                        ' twice.
                        lastlet = thelet
                    End If
                Next
            End If
        Else
            S = ""
        End If
    End Sub
End Class
