' Stand-in for the one member of System.Diagnostics.Process that the program calls. Mono 6.8's
' Process.Start of a file or an address finds xdg-open on PATH and then fails without running it,
' so this hands the file or address to xdg-open, the desktop's opener, itself.
Namespace Global.System.Diagnostics

    Friend Class Process
        Public Shared Sub Start(ByVal fileName As String)
            Shell("xdg-open """ & fileName & """")
        End Sub
    End Class

End Namespace
