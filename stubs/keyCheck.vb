' Stand-in for the maker's registration key check, which is not part of these files.
' It refuses every key: no key registers this copy.
Module keyCheck
    Public Function isValidKey(ByVal key As String) As Boolean
        Return False
    End Function
End Module
