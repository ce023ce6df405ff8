Public Class SplitTests

    <Fact>
    Public Sub SplitWritesThePiecesTheMergerAndTheReadme()
        Ui.Run(Sub()
                   Dim root As String = NewFolders()
                   Dim data As Byte() = RandomFile(root, "data.bin", 50003)
                   Dim output As String = Path.Combine(root, "out", "new")
                   PressSplit(Path.Combine(root, "data.bin"), output, "3")
                   PumpUntil(Function() forms.Form1b.Visible)

                   Dim joined As New List(Of Byte)
                   For k As Integer = 1 To 3
                       joined.AddRange(File.ReadAllBytes(Path.Combine(output, "data.bin(" & k & ").ASG")))
                   Next
                   Assert.Equal(data, joined.ToArray())
                   Dim template As Byte() = File.ReadAllBytes(Path.Combine(InstallFolder(), "setup32.exe"))
                   Dim records As String = ".JPGM.data.bin(3).ASG::: 50003:::3" & "CTK" & "CTK" & """1" & "MUGE" & New String("j"c, 64)
                   Assert.Equal(template.Concat(Latin1(records)), File.ReadAllBytes(Path.Combine(output, "Merger.exe")))
                   Assert.True(File.Exists(Path.Combine(output, "Readme.txt")))
                   Assert.Equal(5, Directory.GetFiles(output).Length)
                   Assert.Equal("The source file 'data.bin' has been successfully splitted into 3 pieces.", forms.Form1b.Label3.Text)
                   Assert.False(forms.Form1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub MergerOptionsWriteTheMessageAndEmbedTheStartUpImage()
        Ui.Run(Sub()
                   Dim root As String = NewFolders()
                   RandomFile(root, "data.bin", 40000)
                   Dim image As Byte() = RandomFile(root, "start.png", 20971520 + 3000)
                   Dim output As String = Path.Combine(root, "out")
                   forms.Form9.Text1.Text = "Hello world"
                   forms.Form9.Check2.Checked = True
                   forms.Form9.TextBox1.Text = Path.Combine(root, "start.png")
                   forms.Form9.Text2.Text = "start.png"
                   PressSplit(Path.Combine(root, "data.bin"), output, "4")
                   PumpUntil(Function() forms.Form1b.Visible)

                   Dim template As Byte() = File.ReadAllBytes(Path.Combine(InstallFolder(), "setup32.exe"))
                   Dim expected As IEnumerable(Of Byte) = template.Concat(Latin1(".JPGM.data.bin(4).ASG::: 40000:::4" & "CTK")).Concat(image) _
                       .Concat(Latin1("CTK" & """ 20974520" & "MUGA" & "Hello" & Chr(1) & "world" & Space(53)))
                   Assert.Equal(expected, File.ReadAllBytes(Path.Combine(output, "Merger.exe")))
                   Assert.Equal(10000, New FileInfo(Path.Combine(output, "data.bin(4).ASG")).Length)
               End Sub)
    End Sub

    <Fact>
    Public Sub SplitWithMissingSettingsSaysSoAndStartsNothing()
        Ui.Run(Sub()
                   Dim root As String = NewFolders()
                   RandomFile(root, "data.bin", 100)
                   Dim output As String = Path.Combine(root, "out")
                   Dim messages As Integer = 0
                   Dim answer As New Timer With {.Interval = 20}
                   AddHandler answer.Tick, Sub()
                                               For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name.Contains("MessageBox")).ToList()
                                                   messages += 1
                                                   box.Close()
                                               Next
                                           End Sub
                   answer.Start()
                   PressSplit("", output, "3")
                   PressSplit(Path.Combine(root, "data.bin"), " ", "3")
                   PressSplit(Path.Combine(root, "data.bin"), output, "1")
                   answer.Stop()

                   Assert.Equal(3, messages)
                   Assert.True(forms.Form2.Visible)
                   Assert.False(forms.Form7.Visible)
                   Assert.False(Directory.Exists(output))
               End Sub)
    End Sub
End Class
