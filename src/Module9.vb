''' <summary>
''' Appends the file named in Form9.TextBox1 after the end of an installer stub under Program Files,
''' copying it in 20971520-byte blocks plus a final partial block. The stub depends on whether the
''' file named in Form2.Label5 is under 2147483648 bytes, and the two branches differ only in that
''' choice. The position, sizes and buffer live in module fields that the setup, block loop and tail
''' steps share. Form7.ProgressBar3 shows the percentage read so far.
''' </summary>
Module Module9
    Private Buffer As String
    Private Pointer As Long
    Private X As Long
    Private Whole As Long
    Private Part As Long
    Private SetupLength As Long
    Public Sub AppendStartupImage()

        ' 2147483648 is 2^31 bytes; files at or above it select setup_.NET.exe instead of
        ' Setup.exe.
        If FileLen(Form2.Label5.Text) < 2147483648 Then

            Pointer = 1
            FileOpen(1, Form9.TextBox1.Text, OpenMode.Binary)


            ' If the stub can't be opened, the image is closed before the error goes on.
            Try
                FileOpen(2, Environ("ProgramFiles") & "\Miroro.NET\Advanced Splitter\Setup.exe", OpenMode.Binary) 'changing to @binary will solve problems
            Catch
                FileClose(1)
                Throw
            End Try
            ' The stub's length is taken after it is opened, so a 100000-byte stub receives the
            ' image's first byte at position 100001.
            SetupLength = FileLen(Environ("ProgramFiles") & "\Miroro.NET\Advanced Splitter\Setup.exe")

            ' A 50000000-byte image gives Whole 2, which is 41943040 bytes, and Part 8056960.
            Whole = FileLen(Form9.TextBox1.Text) \ 20971520
            Part = FileLen(Form9.TextBox1.Text) Mod 20971520
            Buffer = New String(vbNullChar, 20971520)
        End If


        If FileLen(Form2.Label5.Text) >= 2147483648 Then

            Pointer = 1
            FileOpen(1, Form9.TextBox1.Text, OpenMode.Binary)

            ' If the stub can't be opened, the image is closed before the error goes on.
            Try
                FileOpen(2, Environ("ProgramFiles") & "\Miroro.NET\Advanced Splitter\setup_.NET.exe", OpenMode.Binary) 'changing to @binary will solve problems
            Catch
                FileClose(1)
                Throw
            End Try
            SetupLength = FileLen(Environ("ProgramFiles") & "\Miroro.NET\Advanced Splitter\setup_.NET.exe")
            Whole = FileLen(Form9.TextBox1.Text) \ 20971520
            Part = FileLen(Form9.TextBox1.Text) Mod 20971520
            Buffer = New String(vbNullChar, 20971520)

        End If

        ' X is a module field, so the loop counter is shared state; when Whole is 0, the loop is
        ' skipped and only the tail copy runs.
        For X = 1 To Whole


            If FileLen(Form2.Label5.Text) < 2147483648 Then
                FileGet(1, Buffer, Pointer)

                ' The write offset is the read offset shifted by the stub file's length before the first block.
                FilePut(2, Buffer, Pointer + SetupLength)
                Pointer = Pointer + 20971520
                ' The percentage is the next read position over the image length.
                Form7.ProgressBar3.Value = Math.Round(100 * Pointer / FileLen(Form9.TextBox1.Text), 0)
                Application.DoEvents()
            End If

            If FileLen(Form2.Label5.Text) >= 2147483648 Then
                FileGet(1, Buffer, Pointer)

                FilePut(2, Buffer, Pointer + SetupLength)
                Pointer = Pointer + 20971520
                Form7.ProgressBar3.Value = Math.Round(100 * Pointer / FileLen(Form9.TextBox1.Text), 0)
                Application.DoEvents()
            End If

        Next


        If FileLen(Form2.Label5.Text) < 2147483648 Then

            ' The buffer is resized to Part so only the remaining bytes are read and written.
            Buffer = New String(vbNullChar, Part)
            FileGet(1, Buffer, Pointer)
            FilePut(2, Buffer, Pointer + SetupLength)
            Form7.ProgressBar3.Value = Math.Round(100 * Pointer / FileLen(Form9.TextBox1.Text), 0)
            FileClose(1)
            FileClose(2)
        End If

        If FileLen(Form2.Label5.Text) >= 2147483648 Then

            Buffer = New String(vbNullChar, Part)
            FileGet(1, Buffer, Pointer)
            FilePut(2, Buffer, Pointer + SetupLength)
            Form7.ProgressBar3.Value = Math.Round(100 * Pointer / FileLen(Form9.TextBox1.Text), 0)
            FileClose(1)
            FileClose(2)
        End If
        ' Releases the large string held by the module field.
        Buffer = ""

    End Sub


End Module
