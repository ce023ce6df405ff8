Public Class RollBackTests

    <Fact>
    Public Sub DelTreeRemovesAFolderTreeAndRefusesAPathWithoutBackslash()
        Ui.Run(Sub()
                   Dim tree As String = Path.Combine(NewFolders(), "tree")
                   Directory.CreateDirectory(Path.Combine(tree, "a", "b"))
                   File.WriteAllText(Path.Combine(tree, "one.txt"), "1")
                   File.SetAttributes(Path.Combine(tree, "one.txt"), FileAttributes.ReadOnly)
                   File.WriteAllText(Path.Combine(tree, "a", "b", "two.txt"), "2")

                   Assert.Equal(-1L, forms.Form1a.DelTree(tree))
                   Assert.True(Directory.Exists(tree))
                   Assert.Equal(0L, forms.Form1a.DelTree(tree.Replace("/", "\") & "\"))
                   Assert.False(Directory.Exists(tree))
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelHandsTheOutputFolderToTheRollBack()
        Ui.Run(Sub()
                   Dim root As String = NewFolders()
                   RandomFile(root, "data.bin", 30000)
                   Dim output As String = Path.Combine(root, "out")
                   PressSplit(Path.Combine(root, "data.bin"), output, "2")
                   PumpUntil(Function() forms.Form1b.Visible)
                   Assert.True(Directory.Exists(output))

                   ' Form7's Cancel starts the program with "-tuna:" and Form2's folder; Form15 hands
                   ' what follows "tuna:" to Form1a, whose Load deletes it.
                   Dim commandLine As String = "-tuna:" & forms.Form2.Text1.Text
                   forms.Form1a.Label5.Text = Split(commandLine, "tuna:")(1)
                   forms.Form1a.Show()
                   Assert.False(Directory.Exists(output))
                   Assert.Equal("Action Cancelled", forms.Form1a.Label2.Text)
                   forms.Form1a.Hide()
               End Sub)
    End Sub
End Class
