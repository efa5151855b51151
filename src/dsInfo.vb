''' <summary>
''' The extra information of the films: one Info row per title, with the columns of the adapters'
''' SELECT.
''' </summary>
Public Class dsInfo
    Inherits DataSet

    Public ReadOnly Info As New InfoDataTable

    Public Sub New()
        Tables.Add(Info)
    End Sub

    Public Class InfoDataTable
        Inherits dsTable

        Public Sub New()
            MyBase.New("Info", "IDTitle", "Imdb", "Director", "Author", "ScreenWriter", _
                "Main Actor one", "Main Actor two", "Main Actor three", "Length")
        End Sub

        Public Sub AddInfoRow(ByVal row As DataRow)
            Rows.Add(row)
        End Sub
    End Class
End Class
