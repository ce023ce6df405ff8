<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one UI thread, as the program runs its forms, and gives each test a fresh
''' install folder (with the merger template) under a temporary ProgramFiles.
''' </summary>
Friend Module Ui
    Private ReadOnly jobs As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private uiThread As Threading.Thread

    Public Sub Run(ByVal body As Action)
        If uiThread Is Nothing Then
            uiThread = New Threading.Thread(Sub()
                                                For Each job As Action In jobs.GetConsumingEnumerable()
                                                    job()
                                                Next
                                            End Sub)
            uiThread.IsBackground = True
            uiThread.SetApartmentState(Threading.ApartmentState.STA)
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New Threading.ManualResetEventSlim()
        jobs.Add(Sub()
                     Try
                         ResetForms()
                         body()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Pumps the message loop, where the forms' timers do the work, until done() holds. An error
    ''' that a step raises goes to onError, where the program's message loop would hand it on.
    ''' </summary>
    Public Sub PumpUntil(ByVal done As Func(Of Boolean), Optional ByVal onError As Action = Nothing)
        Dim deadline As Date = Now.AddSeconds(60)
        Do Until done()
            If Now > deadline Then Throw New TimeoutException()
            Try
                Application.DoEvents()
            Catch ex As Exception When onError IsNot Nothing
                onError()
            End Try
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>A new temporary folder, and ProgramFiles pointed at a fresh install folder.</summary>
    Public Function NewFolders() As String
        Dim root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim install As String = Path.Combine(root, "pf", "Miroro.NET", "Advanced Splitter")
        Directory.CreateDirectory(install)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "setup32.exe"), Path.Combine(install, "setup32.exe"))
        Environment.SetEnvironmentVariable("ProgramFiles", Path.Combine(root, "pf"))
        Return root
    End Function

    ''' <summary>The program's default form instances, which are kept for each thread.</summary>
    Public ReadOnly Property Forms As advsplitter.My.MyProject.MyForms
        Get
            Return advsplitter.My.MyProject.Forms
        End Get
    End Property

    Public Function InstallFolder() As String
        Return Path.Combine(Environment.GetEnvironmentVariable("ProgramFiles"), "Miroro.NET", "Advanced Splitter")
    End Function

    Private Sub ResetForms()
        With Forms
            .Form2 = Nothing
            .Form7 = Nothing
            .Form8 = Nothing
            .Form9 = Nothing
            .Form1b = Nothing
            .Form1a = Nothing
            .Form10 = Nothing
            .Form1 = Nothing
        End With
    End Sub

    ''' <summary>
    ''' Fills Form2 as a user does (source, output folder typed with "/", N) and presses Split.
    ''' </summary>
    Public Sub PressSplit(ByVal source As String, ByVal output As String, ByVal pieces As String)
        With Forms.Form2
            .Label5.Text = source
            .Text1.Text = output
            .Text2.Text = pieces
            .Show()
            .Command1.PerformClick()
        End With
    End Sub

    Public Function Latin1(ByVal text As String) As Byte()
        Return System.Text.Encoding.GetEncoding(28591).GetBytes(text)
    End Function

    Public Function RandomFile(ByVal folder As String, ByVal name As String, ByVal length As Integer) As Byte()
        Dim data(length - 1) As Byte
        Dim random As New Random(length)
        random.NextBytes(data)
        File.WriteAllBytes(Path.Combine(folder, name), data)
        Return data
    End Function
End Module
