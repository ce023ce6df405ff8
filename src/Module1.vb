Module Module1
    Public Structure BrowseInfo
        Dim hwndOwner As Long
        Dim pIDLRoot As Long
        Dim pszDisplayName As Long
        Dim lpszTitle As Long
        Dim ulFlags As Long
        Dim lpfnCallback As Long
        Dim lParam As Long
        Dim iImage As Long
    End Structure

    Public Const BIF_RETURNONLYFSDIRS As Short = 1
    'for only returning file system directories
    Public Declare Function SHBrowseForFolder Lib "shell32" (ByRef lpbi As BrowseInfo) As Long
    'Windows API call to display GUI
    Public Declare Function SHGetPathFromIDList Lib "shell32" (ByVal pidList As Long, ByVal lpBuffer As String) As Long
    'Gets the actual disk path as a string when specified in LPITEMIDLIST
    Public Declare Sub CoTaskMemFree Lib "ole32.dll" (ByVal hMem As Long)
    Public Declare Function lstrcat Lib "kernel32" Alias "lstrcatA" (ByVal lpString1 As String, ByVal lpString2 As String) As Long
    Public Const MAX_PATH As Short = 260
    ''' <summary>
    ''' Returns an unset string if the dialog is cancelled.
    ''' </summary>
    Public Function BrowseForFolder(ByRef hwndOwner As Long, ByRef sPrompt As String) As String

        Dim iNull As Short
        Dim lpIDList As Long
        Dim lResult As Long
        Dim sPath As String
        Dim udtBI As BrowseInfo
        ' The title gets memory of its own, freed once the dialog has returned.
        Dim hTitle As IntPtr = Runtime.InteropServices.Marshal.StringToHGlobalAnsi(sPrompt)

        With udtBI
            .hwndOwner = hwndOwner
            .lpszTitle = hTitle.ToInt64()
            .ulFlags = BIF_RETURNONLYFSDIRS
        End With

        lpIDList = SHBrowseForFolder(udtBI)
        Runtime.InteropServices.Marshal.FreeHGlobal(hTitle)

        If lpIDList Then
            ' The buffer is pre-filled with MAX_PATH nulls so the API has room, and the path ends
            ' at the first null.
            sPath = New String(Chr(0), MAX_PATH)
            lResult = SHGetPathFromIDList(lpIDList, sPath)

            ' Freed only after the path has been read, because the list comes from shell-allocated
            ' memory.
            Call CoTaskMemFree(lpIDList)
            iNull = InStr(sPath, vbNullChar)

            If iNull Then
                sPath = Left(sPath, iNull - 1)
            End If
        End If

        BrowseForFolder = sPath

    End Function
End Module
