Public Class UninstallAndErrorTests

    <Fact>
    Public Sub UninstallRemovesTheInstallFolder()
        Ui.Run(Sub()
                   NewFolders()
                   File.WriteAllText(Path.Combine(InstallFolder(), "advsplitter.exe"), "program")
                   Assert.Equal(0L, forms.uninstall.RemoveProgram())
                   Assert.False(Directory.Exists(InstallFolder()))
               End Sub)
    End Sub

    <Fact>
    Public Sub AFailingSplitStepShowsTheCriticalErrorOverADisabledForm1()
        Ui.Run(Sub()
                   Dim root As String = NewFolders()
                   File.Delete(Path.Combine(InstallFolder(), "setup32.exe"))
                   RandomFile(root, "data.bin", 1000)
                   Dim shown As Boolean = False
                   Dim form1Disabled As Boolean = False
                   Dim watcher As New Timer With {.Interval = 20}
                   AddHandler watcher.Tick, Sub()
                                                If forms.Form10.Visible Then
                                                    watcher.Stop()
                                                    shown = True
                                                    form1Disabled = Not forms.Form1.Enabled
                                                    forms.Form10.Close()
                                                End If
                                            End Sub
                   ' What My.Application does with an error that nothing handles.
                   Dim handler As New Threading.ThreadExceptionEventHandler(Sub(s, e) advsplitter.My.MyApplication.ShowCriticalError())
                   AddHandler Application.ThreadException, handler
                   Try
                       watcher.Start()
                       PressSplit(Path.Combine(root, "data.bin"), Path.Combine(root, "out"), "2")
                       PumpUntil(Function() shown)
                   Finally
                       RemoveHandler Application.ThreadException, handler
                   End Try
                   Assert.True(form1Disabled)
                   Assert.True(forms.Form1.Enabled)
               End Sub)
    End Sub
End Class
