' Stand-in for the program's hidden string table, which is not part of this source. It decodes
' nothing: each number gives a placeholder made of that number, the path separator followed by its
' digits, so a caller that takes one as a drive gets this machine's root drive.
Friend Module StringLookup

    Friend Function ac(ByVal number As Integer) As String
        Return IO.Path.DirectorySeparatorChar & number
    End Function

End Module
