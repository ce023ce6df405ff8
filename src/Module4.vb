Imports System.IO
Imports System.IO.File

''' <summary>
''' Creates each missing folder along the path in sDirectory, which must be set before the call.
''' Errors are suppressed throughout, and the current directory is restored at the end.
''' </summary>
Module Module4
    Public sDirectory As String
    Public Sub Create_Directory()
       On Error Resume Next

        Dim nStartPos As Short
        Dim nEndPos As Short
        Dim strCurDir As String

        strCurDir = CurDir()

        nStartPos = 0
        ' The first backslash is skipped, so the drive root is not created. Only prefixes that end
        ' before a backslash are made: "C:\A\B\" yields C:\A and C:\A\B, but "C:\A\B" stops at
        ' C:\A.
        nEndPos = InStr(nStartPos + 1, sDirectory, "\")

        'Extract each directory 1 by 1 and then try creating
        'the directory
        nStartPos = nEndPos

        Do
            nEndPos = InStr(nStartPos + 1, sDirectory, "\")
            nStartPos = nEndPos

            If nStartPos > 0 Then
                Dim strDir As String

                strDir = Left(sDirectory, nEndPos - 1)
                'clear all errors prior to ChDir
                Err.Clear()
                ' A failing ChDir is the test for a missing folder.
                ChDir(strDir)
                If Err.Number <> 0 Then
                    Err.Clear()
                    MkDir(strDir)
                End If
            End If
        Loop Until nStartPos = 0

        'Reset current directory
        ChDir(strCurDir)
        Err.Clear()

    End Sub
End Module
