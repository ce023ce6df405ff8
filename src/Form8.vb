' Finishes a split job in two timer stages. Timer1 can copy a byte range of the source file onto
' the end of a piece listed on Form7, then starts Timer2, which builds Merger.exe. Timer2 copies a
' template executable into a working copy and a snapshot copy, then appends header, CTK, size and
' message records one after another. Each record lands just past the snapshot's length, and the
' snapshot is refreshed between appends. The source file's length picks one of two template sets
' for every step, and state is read from Form2, Form7 and Form9 throughout; Timer4 separately
' calls AppendStartupImage.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class Form8

    ''' <summary>
    ''' When Label7 reads "VAR", copies the 1-based inclusive byte range Label5..Label6 of the
    ''' source file, one byte per read and one per write, into the last file listed in Form7.List1.
    ''' Writing starts just past a length equal to the first listed file's size. Example: with a
    ''' 1000-byte first file and range 1..500, the bytes land at positions 1001 through 1500.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Disabled first so the handler runs once per enable.
        Timer1.Enabled = False
        Dim i, j As Long
        Dim c As Byte
        If Label7.Text = "VAR" Then
            j = 0
            ' File number 1 is the source named in Form2.Label5; number 2 is opened write-only,
            ' and FilePut past its end extends it.
            FileOpen(1, Form2.Label5.Text, OpenMode.Binary, OpenAccess.Read)
            ' Items.Count - 1 selects the last entry of the list.
            FileOpen(2, VB6.GetItemString(Form7.List1, Form7.List1.Items.Count - 1), OpenMode.Binary, OpenAccess.Write)
            ' CLng throws on non-numeric label text; with Label6 below Label5 the body never runs
            ' and the target is only opened and closed.
            For i = CLng(Label5.Text) To CLng(Label6.Text)
                j = j + 1

                ' In Binary mode the record number is a 1-based byte position, so this reads
                ' exactly the one Byte at position i.
                FileGet(1, c, i)
                ' FileLen of the first listed file is re-read on every byte; j counts from 1, so
                ' the first byte goes one past that length.
                FilePut(2, c, j + FileLen(Form7.List1.Items(0)))

            Next i
            FileClose(1)
            FileClose(2)
            ' Timer2 is started in both branches, so the merger is built whether or not bytes were
            ' copied.
            Timer2.Enabled = True
        Else
            Timer2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Builds the merger by copying a template and appending marker records to its end. Files under
    ''' 2147483648 bytes use the Setup.exe set, and the others use the setup_.NET.exe set. Every
    ''' step below is written once per set.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        ' Disabled first because the DoEvents calls below pump messages, and a still-enabled timer
        ' could re-enter this handler mid-build.
        Timer2.Enabled = False
        Dim messageText, padding As String
        Dim i As Long
        ' Takes the text between "piece: '" and the next quote in Form7.Label4; e.g. "last piece:
        ' 'movie.007' done" gives "movie.007". Without that marker Split yields one element and
        ' index (1) throws.
        Dim lastPieceName As String = Split(Split(Form7.Label4.Text, "piece: '")(1), "'")(0)
        ' 2147483648 is 2^31, one past the largest Int32. The test is repeated before every step
        ' and picks the same set as long as the source length does not change.
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            ' Deletes a leftover working copy so the FileCopy below starts from the template.
            If Dir(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe") <> "" Then Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe")
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            If Dir(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe") <> "" Then Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe")
        End If
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            ' Working copy and setup1 snapshot start as identical template copies, so 1 +
            ' FileLen(snapshot) is the first byte past the working copy's end.
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup32.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup32.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup32_.NET.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup32_.NET.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
        End If
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            ' Header record: ".JPGM.", the last piece name, the source length and
            ' Form2.List1.Items(0) (the count named "pieces" in the final message), joined by
            ' ":::". Str puts a leading space before a positive number, so a 1048576-byte source
            ' split into 4 pieces, the last named data.004, gives ".JPGM.data.004::: 1048576:::4".
            FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", OpenMode.Binary, OpenAccess.Write)
            ' DoEvents keeps the UI responsive between file operations; it is repeated around most
            ' writes below.
            System.Windows.Forms.Application.DoEvents()
            FilePut(1, ".JPGM." + lastPieceName + ":::" + Str(FileLen(Form2.Label5.Text)) + ":::" + CStr(Form2.List1.Items(0)), 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe"))
            FileClose(1)
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", OpenMode.Binary, OpenAccess.Write)
            System.Windows.Forms.Application.DoEvents()
            FilePut(1, ".JPGM." + lastPieceName + ":::" + Str(FileLen(Form2.Label5.Text)) + ":::" + CStr(Form2.List1.Items(0)), 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe"))
            FileClose(1)
        End If
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            ' Replacing the snapshot with a fresh copy of the working file moves the next append
            ' offset past the record just written; without it the next FilePut would land on the
            ' same offset and overwrite that record.
            Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
        End If
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", OpenMode.Binary, OpenAccess.Write)
            System.Windows.Forms.Application.DoEvents()
            ' First "CTK" marker. A second one follows after the optional AppendStartupImage call,
            ' so both writes and their refreshes must stay.
            FilePut(1, "CTK", 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe"))
            System.Windows.Forms.Application.DoEvents()
            FileClose(1)
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", OpenMode.Binary, OpenAccess.Write)
            System.Windows.Forms.Application.DoEvents()
            FilePut(1, "CTK", 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe"))
            System.Windows.Forms.Application.DoEvents()
            FileClose(1)
        End If
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
        End If
        ' With Form9.Text2 empty, Form7 stays visible and AppendStartupImage is skipped.
        If Form9.Text2.Text = "" Then
            ' The jump lands on the snapshot refresh at label 1, so the second CTK marker is still
            ' written.
            GoTo 1

        End If

        Form7.Visible = False
        For i = 1 To 1110
        Next i
        AppendStartupImage()
1:
        ' Refreshes setup1 so the offset also covers whatever AppendStartupImage may have changed
        ' when it ran.
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
        End If
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            System.Windows.Forms.Application.DoEvents()
            FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", OpenMode.Binary, OpenAccess.Write)
            System.Windows.Forms.Application.DoEvents()
            ' Second CTK marker, written whether or not AppendStartupImage ran; the refresh right
            ' after it keeps the size record from landing on it.
            FilePut(1, "CTK", 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe"))
            System.Windows.Forms.Application.DoEvents()
            FileClose(1)
            Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            System.Windows.Forms.Application.DoEvents()
            FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", OpenMode.Binary, OpenAccess.Write)
            System.Windows.Forms.Application.DoEvents()
            FilePut(1, "CTK", 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe"))
            System.Windows.Forms.Application.DoEvents()
            FileClose(1)
            Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
        End If
        ' Size record: a double quote then "1" when Form9.Text2 is empty, otherwise a double quote
        ' then Str of the length of the file named in Form9.TextBox1. The two Text2 tests are
        ' complementary, so exactly one variant is written per run.
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            If Form9.Text2.Text = "" Then
                System.Windows.Forms.Application.DoEvents()
                FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", OpenMode.Binary, OpenAccess.Write)
                FilePut(1, Chr(34) + "1", 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe"))
                System.Windows.Forms.Application.DoEvents()
                FileClose(1)
            End If
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            If Form9.Text2.Text = "" Then
                System.Windows.Forms.Application.DoEvents()
                FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", OpenMode.Binary, OpenAccess.Write)
                FilePut(1, Chr(34) + "1", 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe"))
                System.Windows.Forms.Application.DoEvents()
                FileClose(1)
            End If
        End If

        If FileLen(Form2.Label5.Text) < 2147483648 Then
            If Form9.Text2.Text <> "" Then
                System.Windows.Forms.Application.DoEvents()
                FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", OpenMode.Binary, OpenAccess.Write)
                ' FileLen throws if the path in Form9.TextBox1 does not name an existing file. A
                ' 5000-byte file gives a quote followed by " 5000", leading space from Str.
                FilePut(1, Chr(34) + Str(FileLen(Form9.TextBox1.Text)), 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe"))
                System.Windows.Forms.Application.DoEvents()
                FileClose(1)
            End If
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            If Form9.Text2.Text <> "" Then
                System.Windows.Forms.Application.DoEvents()
                FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", OpenMode.Binary, OpenAccess.Write)
                FilePut(1, Chr(34) + Str(FileLen(Form9.TextBox1.Text)), 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe"))
                System.Windows.Forms.Application.DoEvents()
                FileClose(1)
            End If
        End If
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
        End If
        ' Message record: MUGA or MUGE followed by a fixed run of "j" characters when Form9.Text1
        ' is empty, or by the message text otherwise. The refresh here repeats the one just done
        ' and changes nothing, since no write came between.
        If Form9.Text1.Text = "" Then
            If FileLen(Form2.Label5.Text) < 2147483648 Then
                Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
                FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
            End If
            If FileLen(Form2.Label5.Text) >= 2147483648 Then
                Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
                FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
            End If
            ' Checked writes MUGA, and unchecked writes MUGE. An indeterminate state writes no
            ' record.
            If Form9.Check2.CheckState = CheckState.Checked Then
                If FileLen(Form2.Label5.Text) < 2147483648 Then
                    FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", OpenMode.Binary, OpenAccess.Write)
                    FilePut(1, "MUGAjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjj", 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe"))
                    System.Windows.Forms.Application.DoEvents()
                    FileClose(1)
                End If
                If FileLen(Form2.Label5.Text) >= 2147483648 Then
                    FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", OpenMode.Binary, OpenAccess.Write)
                    FilePut(1, "MUGAjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjj", 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe"))
                    System.Windows.Forms.Application.DoEvents()
                    FileClose(1)
                End If
            End If
            If Form9.Check2.CheckState = CheckState.Unchecked Then
                If FileLen(Form2.Label5.Text) < 2147483648 Then
                    FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", OpenMode.Binary, OpenAccess.Write)
                    FilePut(1, "MUGEjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjj", 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe"))
                    System.Windows.Forms.Application.DoEvents()
                    FileClose(1)
                End If
                If FileLen(Form2.Label5.Text) >= 2147483648 Then
                    FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", OpenMode.Binary, OpenAccess.Write)
                    FilePut(1, "MUGEjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjjj", 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe"))
                    System.Windows.Forms.Application.DoEvents()
                    FileClose(1)
                End If
            End If
            System.Windows.Forms.Application.DoEvents()
        End If
        ' Both Text1 branches refresh the snapshot first; this branch then builds a space-padded
        ' message field.
        If Form9.Text1.Text <> "" Then
            If FileLen(Form2.Label5.Text) < 2147483648 Then
                Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
                FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe")
            End If
            If FileLen(Form2.Label5.Text) >= 2147483648 Then
                Kill(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
                FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe")
            End If
            ' Pads the message with spaces to 64 characters; at 64 or more the loop runs zero
            ' times and the full text goes out unpadded. Example: "Hello world" (11 characters)
            ' gets 53 spaces, so the record is 4 + 64 = 68 characters.
            padding = ""
            For i = 1 To 64 - Len(Form9.Text1.Text)
                padding = padding + " "
            Next i
            ' Spaces inside the message become Chr(1), so every space in the record is padding;
            ' "Hello world" is stored as "Hello", Chr(1), "world".
            messageText = Replace(Form9.Text1.Text, " ", Chr(1))
            System.Windows.Forms.Application.DoEvents()
            If Form9.Check2.CheckState = CheckState.Checked Then
                If FileLen(Form2.Label5.Text) < 2147483648 Then
                    FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", OpenMode.Binary, OpenAccess.Write)
                    FilePut(1, "MUGA" + messageText + padding, 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe"))
                    System.Windows.Forms.Application.DoEvents()
                    FileClose(1)
                End If
                If FileLen(Form2.Label5.Text) >= 2147483648 Then
                    FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", OpenMode.Binary, OpenAccess.Write)
                    FilePut(1, "MUGA" + messageText + padding, 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe"))
                    System.Windows.Forms.Application.DoEvents()
                    FileClose(1)
                End If
            End If
            If Form9.Check2.CheckState = CheckState.Unchecked Then
                If FileLen(Form2.Label5.Text) < 2147483648 Then
                    FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", OpenMode.Binary, OpenAccess.Write)
                    FilePut(1, "MUGE" + messageText + padding, 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1.exe"))
                    System.Windows.Forms.Application.DoEvents()
                    FileClose(1)
                End If
                If FileLen(Form2.Label5.Text) >= 2147483648 Then
                    FileOpen(1, Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", OpenMode.Binary, OpenAccess.Write)
                    FilePut(1, "MUGE" + messageText + padding, 1 + FileLen(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup1_.NET.exe"))
                    System.Windows.Forms.Application.DoEvents()
                    FileClose(1)
                End If
            End If
        End If

        ' Hides Form7 on both paths, including the one where Form9.Text2 was empty.
        Form7.Visible = False
        If FileLen(Form2.Label5.Text) < 2147483648 Then
            ' Form2.Text1 holds the output folder; the finished working copy is copied there as
            ' Merger.exe.
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\Setup.exe", Form2.Text1.Text + "\Merger.exe")
        End If
        If FileLen(Form2.Label5.Text) >= 2147483648 Then
            FileCopy(Environ("ProgramFiles") + "\Miroro.NET\Advanced Splitter\setup_.NET.exe", Form2.Text1.Text + "\Merger.exe")
        End If
        ' From here on, every error is ignored. A failed delete or readme write does not stop the
        ' success message; a failed merger copy above does.
        On Error Resume Next
        ' Removes temp.dat from the output folder; with errors ignored, a missing file is no
        ' problem.
        Kill(Form2.Text1.Text + "\temp.dat")
        ' OpenMode.Output creates Readme.txt or truncates an existing one.
        FileOpen(1, Form2.Text1.Text + "\Readme.txt", OpenMode.Output, OpenAccess.Write)

        Print(1, "Run 'Merger.exe' to merge the splitted files." + vbNewLine + vbNewLine + "/// This readme file is for information purposes only. You can erase this file. ///")

        ' FileClose with no arguments closes every file opened with FileOpen, including number 1.
        FileClose()
        Form1b.Show()
        ' Dir on a full path returns just the file name when the file exists, e.g.
        ' "C:\in\movie.avi" gives "movie.avi"; Items(0) supplies the piece count.
        Form1b.Label3.Text = "The source file '" + Dir(Form2.Label5.Text) + "' has been successfully splitted into " + Form2.List1.Items(0) + " pieces."

    End Sub

    ''' <summary>
    ''' One-shot 10-second delay before AppendStartupImage runs.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer4.Tick
        ' Disabling first means the timer has to be enabled again for another delayed call.
        Timer4.Enabled = False
        AppendStartupImage()
    End Sub

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
