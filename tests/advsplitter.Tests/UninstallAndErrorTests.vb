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
                   watcher.Start()
                   PressSplit(Path.Combine(root, "data.bin"), Path.Combine(root, "out"), "2")
                   ' An error that nothing handles goes where My.Application's UnhandledException sends it.
                   PumpUntil(Function() shown, AddressOf advsplitter.My.MyApplication.ShowCriticalError)
                   Assert.True(form1Disabled)
                   Assert.True(forms.Form1.Enabled)
               End Sub)
    End Sub
End Class
