Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

''' <summary>
''' Splits a source file into consecutive numbered pieces, copying each one in 20480-byte blocks
''' plus a smaller final block, and updates Form7's labels, progress bars and title as bytes move.
''' The piece size, piece count and leftover count come from Form2's list items, while Form7.Text1
''' and Text2 carry the countdown and the current piece number between iterations. The read offset
''' carries across pieces, but each piece's write offset restarts at 1. At the end, Form8's labels
''' get the leftover byte range if there is one, and Form8.Timer1 is started.
''' </summary>
Module Module3
    ''' <summary>
    ''' Copies sourcePath into numbered "(n).ASG" pieces beside piecePath. pieceBar is late-bound
    ''' and only needs Max and Value.
    ''' </summary>
    Public Sub copyfiles(ByRef sourcePath As String, ByRef piecePath As String, ByRef pieceBar As Object)
        ' Any file already at piecePath is deleted before pieces are written.
        If Dir(piecePath, vbNormal) = Nothing Then
        Else
            Kill(piecePath)
        End If
        Dim Buffer As String
        Dim Pointer As Long
        Dim Whole As Long
        Dim Part As Long
        Dim x As Long
        Dim Pointer1 As Long
        Pointer = 1
        Pointer1 = 1
        ' The upper bound is read once, so Text1 holding 2 gives three pieces (x = 0, 1, 2) even
        ' though the body decrements Text1.
        For x = 0 To CLng(Form7.Text1.Text)

            ' Each piece is written from its own first byte, while Pointer keeps the read position
            ' in the source across pieces.
            Pointer1 = 1

            FileOpen(1, sourcePath, OpenMode.Binary) 'changing to @binary will solve problems
            ' Splitting piecePath on its own file name leaves its folder. The piece name is that
            ' folder, the file name and "(Text2).ASG".
            FileOpen(2, Split(piecePath, Dir(piecePath, vbNormal))(0) & Dir(piecePath, vbNormal) & "(" & Form7.Text2.Text & ")" & ".ASG", OpenMode.Binary)

            ' List2's first item is space-separated, and its first token is the piece size in
            ' bytes; with 50000, Whole is 2 full blocks and Part is 9040 bytes.
            Whole = CLng(Split(VB6.GetItemString(Form2.List2, 0))(0)) \ 20480
            Part = CLng(Split(VB6.GetItemString(Form2.List2, 0))(0)) Mod 20480


            ' FileGet reads as many bytes as the string holds, so the buffer length sets the block
            ' size.
            Buffer = New String(vbNullChar, 20480)

            If Pointer = 1 Then
            Else
                If Pointer1 <> 1 Then
                    Pointer1 = 1
                End If
            End If
            Form7.Label10.Text = "Source: " & Dir(Form2.Label5.Text, vbNormal)
            Form7.Label6.Text = Dir(sourcePath, vbNormal)
            ' Shows the piece path with everything up to Form2.Text1 and a backslash removed.
            Form7.Label4.Text = "Creating piece: '" & Split(Split(piecePath, Dir(piecePath, vbNormal))(0) & Dir(piecePath, vbNormal) & "(" & Form7.Text2.Text & ")" & ".ASG", Form2.Text1.Text & "\")(1) & "'"

            Form7.List1.Items.Add(Split(piecePath, Dir(piecePath, vbNormal))(0) & Dir(piecePath, vbNormal) & "(" & Form7.Text2.Text & ")" & ".ASG")

            ' The per-piece bar's range is the selected file's length divided by the piece count
            ' in List1's first item.
            pieceBar.Max = FileLen(Form2.Label5.Text) / CLng(VB6.GetItemString(Form2.List1, 0))
            For i As Long = 1 To Whole
                If Form7.WindowState = FormWindowState.Minimized Then
                    Form7.Text = Math.Round(Form7.ProgressBar2.Value * 100 / Form7.ProgressBar2.Max, 0) & "% / " & Split(Form7.Label10.Text, ": ")(1)
                End If
                If Form7.WindowState <> FormWindowState.Minimized Then
                    Form7.Text = Math.Round(Form7.ProgressBar2.Value * 100 / Form7.ProgressBar2.Max, 0) & "% / " & Split(Form7.Label10.Text, ": ")(1)
                End If

                FileGet(1, Buffer, Pointer)

                FilePut(2, Buffer, Pointer1)
                Pointer = Pointer + 20480
                Pointer1 = Pointer1 + 20480

                ' ProgressBar2 and Label7 count bytes across all pieces, and Label8 turns that
                ' running total into a percentage of the source length.
                Form7.ProgressBar2.Value += Len(Buffer)
                Form7.Label7.Text = CLng(Form7.Label7.Text) + Len(Buffer)
                Form7.Label8.Text = Math.Round(100 * CLng(Form7.Label7.Text) / (FileLen(sourcePath)), 0)
                Form7.Label9.Text = Form7.Label1.Text & " (" & Math.Round(Form7.ProgressBar2.Value * 100 / Form7.ProgressBar2.Max, 0) & "%)"

                ' The per-piece bar follows the write offset, but is clamped because Pointer1 can
                ' pass Max.
                If Pointer1 < pieceBar.Max Then
                    pieceBar.Value = Pointer1
                Else
                    pieceBar.Value = pieceBar.Max

                End If
                ' Lets the form repaint and handle input between blocks, since the copy runs on
                ' the UI thread.
                Application.DoEvents()
            Next i
            ' The tail buffer is exactly Part bytes, so nothing beyond the piece size is copied.
            Buffer = New String(vbNullChar, Part)

            FileGet(1, Buffer, Pointer)
            FilePut(2, Buffer, Pointer1)

            pieceBar.Value = pieceBar.Max


            ' Errors in these progress updates are ignored, including progress overflow on the last
            ' piece.
            On Error Resume Next
            Form7.ProgressBar2.Value += Len(Buffer)
            Form7.Label7.Text = CLng(Form7.Label7.Text) + Len(Buffer)
            Form7.Label8.Text = Math.Round(100 * CLng(Form7.Label7.Text) / (FileLen(sourcePath)), 0)
            Form7.Label9.Text = Form7.Label1.Text & " (" & "100%)"
            On Error GoTo 0

            ' Advances the read offset by the size minus the full blocks, that is by Part, so the
            ' next piece starts right after this one.
            Pointer = Pointer + (CLng(Split(VB6.GetItemString(Form2.List2, 0))(0)) - 20480 * Whole)
            FileClose(1)
            FileClose(2)
            Buffer = ""
            ' With 3 pieces and Text1 at 2, Label1 becomes "2 of 3" and Text2 "2" after the first
            ' piece, then "3 of 3"; after the last piece Text1 is -1 and the labels stay.
            Form7.Text1.Text = CLng(Form7.Text1.Text) - 1
            If CLng(Form7.Text1.Text) = -1 Then
            Else
                Form7.Label1.Text = CLng(VB6.GetItemString(Form2.List1, 0)) - CLng(Form7.Text1.Text) & " of " & VB6.GetItemString(Form2.List1, 0)
                Form7.Text2.Text = Split(Form7.Label1.Text, " of ")(0)
            End If
        Next
        ' A nonzero second token marks leftover bytes not covered by whole pieces, and Label5 and
        ' Label6 get their 1-based range: size 1000, 3 pieces and 50 leftover give 3001 to 3050.
        If CLng(Split(VB6.GetItemString(Form2.List2, 0))(1)) <> 0 Then
            Form8.Label7.Text = "VAR"
            Form8.Label2.Text = Split(VB6.GetItemString(Form2.List2, 0))(1)
            Form8.Label5.Text = (CLng(Split(VB6.GetItemString(Form2.List2, 0))(0)) * CLng(VB6.GetItemString(Form2.List1, 0))) + 1

            Form8.Label6.Text = CLng(Form8.Label5.Text) + CLng(Split(VB6.GetItemString(Form2.List2, 0))(1)) - 1
        End If
        ' Timer1 is enabled in every case, after all pieces are closed.
        Form8.Timer1.Enabled = True
    End Sub


End Module
