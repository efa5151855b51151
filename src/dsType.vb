''' <summary>
''' The films and the pick lists: Titles and Media for the main window, GenreType, RatingType,
''' SubTitleType and ItemType for the forms that offer them. Each table holds the columns its
''' adapter's SELECT names, in that order.
''' </summary>
Public Class dsType
    Inherits DataSet

    Public ReadOnly Titles As New dsTable("Titles", "IDTitle", "Title", "Genre", "Rating")
    Public ReadOnly Media As New dsTable("Media", "IDMedia", "IDTitle", "Media", "Items", "SubTitle")
    Public ReadOnly GenreType As New dsTable("GenreType", "GenreType")
    Public ReadOnly RatingType As New dsTable("RatingType", "Rating")
    Public ReadOnly SubTitleType As New dsTable("SubTitleType", "SubTitleType")
    Public ReadOnly ItemType As New dsTable("ItemType", "ItemType")

    Public Sub New()
        Tables.AddRange(New DataTable() {Titles, Media, GenreType, RatingType, SubTitleType, ItemType})
    End Sub
End Class

''' <summary>
''' A table of the datasets. The ID columns and ItemType are whole numbers, the others text.
''' </summary>
Public Class dsTable
    Inherits DataTable

    Private Shared ReadOnly WholeNumbers() As String = {"IDTitle", "IDMedia", "ItemType"}

    ''' <summary>
    ''' Copy and Clone make an empty table through this and then copy the columns into it.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Sub New(ByVal name As String, ByVal ParamArray columnNames() As String)
        MyBase.New(name)
        For Each columnName As String In columnNames
            If Array.IndexOf(WholeNumbers, columnName) >= 0 Then
                Columns.Add(columnName, GetType(Integer))
            Else
                Columns.Add(columnName, GetType(String))
            End If
        Next
    End Sub

    Public ReadOnly Property Count() As Integer
        Get
            Return Rows.Count
        End Get
    End Property
End Class
