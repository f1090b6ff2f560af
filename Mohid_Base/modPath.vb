''' <summary>
''' Splits file paths into directory, file name and extension using legacy string functions.
''' GetNameFromPathAndName relies on GetPathFromPathAndName, which returns everything up to the last
''' backslash or slash. AppPath uses the same function to get the executing assembly's folder.
''' GetExtensionFromFileName returns the bare name through its ByRef argument.
''' </summary>
Public Module modPath
    Public Function GetNameFromPathAndName(ByVal sThePathAndName$) As String
        ' ---------------------------------------------------------------------------
        ' FUNCTION   GetNameFromPathAndName  (String) (PUBLIC)
        ' Returns name from path and name
        ' CALLS      GetPathFromPathAndName
        ' ---------------------------------------------------------------------------
        
        Dim sName$, sPath$
        sName = Trim$(sThePathAndName)
        sPath = GetPathFromPathAndName(sName)
        ' With no separator, sPath is Nothing, and InStr with an empty search string returns 1, so
        ' the untrimmed input comes back whole. Example: "C:\data\run.dat" gives "run.dat".
        If InStr(sThePathAndName, sPath) > 0 Then
            sName = Mid(sThePathAndName, Len(sPath) + 1)
        End If
        GetNameFromPathAndName = sName
    End Function

    Public Function GetPathFromPathAndName(ByVal sThePathAndName$) As String
        ' ---------------------------------------------------------------------------
        ' FUNCTION   GetPathFromPathAndName  (String) (PUBLIC)
        ' Returns path from path and name
        ' ---------------------------------------------------------------------------
        
        Dim sTemp$, i&
        sTemp = Trim$(sThePathAndName)
        ' With no separator the result is Nothing; otherwise it ends at the last separator, a
        ' backslash or, for the paths of this platform, a slash.
        If InStr(sTemp, "\") = 0 And InStr(sTemp, "/") = 0 Then Exit Function
        For i = Len(sTemp) To 1 Step -1
            If Mid(sTemp, i, 1) = "\" Or Mid(sTemp, i, 1) = "/" Then
                GetPathFromPathAndName = Mid(sTemp, 1, i)
                Exit For
            End If
        Next i
    End Function
    
    Public Function GetExtensionFromFileName(ByVal sTheFileAndExt$, ByRef sTheFile$) As String
' ---------------------------------------------------------------------------
' Returns extension from <SomeName.ext> and sTheFile  = SomeName
' ---------------------------------------------------------------------------
    Dim sExt$, sTemp$, j&, i&, sName$, k&
    ' The "+" sentinels make both parts after the split one character longer, so the length tests
    ' below need no empty-string checks.
    sTemp = "+" & Trim$(sTheFileAndExt) & "+"
    
    If InStr(sTheFileAndExt, ".") = 0 Then
       sTheFile = sTheFileAndExt
       Exit Function
    End If
    
    j = Len(sTemp)
    For i = j To 1 Step -1
      If Mid(sTemp, i, 1) = "." Then
        k = i
        sExt = Mid(sTemp, i + 1)
        ' Only the last dot is tried, and an extension of one to three characters passes:
        ' "+run.dat+" gives "dat+", then "dat". For "page.html" the test fails and both outputs
        ' become empty.
        If Len(sExt) > 1 And Len(sExt) < 5 Then
          sExt = Mid(sExt, 1, Len(sExt) - 1)
        Else
          GoTo Here
        End If
        sName = Mid(sTemp, 1, i - 1)
        ' A dot in first position leaves only "+", so a name such as ".cfg" also yields two empty
        ' strings.
        If Len(sName) > 1 Then
          sName = Mid(sTemp, 2, i - 2)
        Else
          GoTo Here
        End If
        Exit For
      End If
    Next i
    sTheFile = sName
    GetExtensionFromFileName = sExt
    Exit Function
Here:
    sTheFile = ""
    GetExtensionFromFileName = ""
    Exit Function
End Function

    Public Function AppPath() As String
        ' The directory is cut from the assembly file's full location and then passed through
        ' AddBackslash.
        Dim path As String = System.Reflection.Assembly.GetExecutingAssembly.Location
        path = GetPathFromPathAndName(path)
        path = AddBackslash(path)
        AppPath = path
    End Function
End Module
