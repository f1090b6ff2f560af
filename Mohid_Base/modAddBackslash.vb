''' <summary>
''' Appends a backslash to a path unless it already ends in one; AppPath uses it on the running
''' assembly's folder.
''' </summary>
Public Module modAddBackslash
    
    ''' <summary>
    ''' An empty input returns "\", and "C:\a" returns "C:\a\".
    ''' </summary>
    Public Function AddBackslash(ByVal sThePath$) As String
        ' ---------------------------------------------------------------------------
        ' FUNCTION   AddBackslash  (String) (PUBLIC)
        ' Adds "\" to path
        ' ---------------------------------------------------------------------------

        If Right(sThePath, 1) <> "\" Then sThePath = sThePath & "\"
        AddBackslash = sThePath

    End Function

End Module
