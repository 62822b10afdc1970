''' <summary>
''' Tests of each of the window's jobs, run through the form and the application framework as the program joins them.
''' Run under Xvfb; the path test needs MONO_IOMAP=all, as the program's start does.
''' </summary>
Public Class mainTests

    <Fact>
    Public Sub StartOpensMainThroughTheApplicationFramework()
        Assert.Equal(GetType(AudioPart1VB.My.MyApplication), GetType(AudioPart1VB.main).Assembly.EntryPoint.DeclaringType)
        Assert.IsType(Of AudioPart1VB.main)(New StartProbe().CreatedMainForm())
    End Sub

    <Fact>
    Public Sub PlaySoundFromResourcesHandsTheResourceWaveToThePlayer()
        Using form As New AudioPart1VB.main
            form.Show()
            form.playSoundResourcesButton.PerformClick()
            WaitUntilLoaded(form.mediaSoundPlayer)
            form.stopButton.PerformClick()
            Assert.Equal(AudioPart1VB.My.Resources.tada.Length, form.mediaSoundPlayer.Stream.Length)
        End Using
    End Sub

    <Fact>
    Public Sub PlaySoundFromPathAfterResourcesLoadsTheFile()
        Dim folder As String = Environment.CurrentDirectory
        ' The stand-in for Windows' media file lies below stubs/ at the project's root.
        Environment.CurrentDirectory = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs")
        Try
            Using form As New AudioPart1VB.main
                form.Show()
                form.playSoundResourcesButton.PerformClick()
                WaitUntilLoaded(form.mediaSoundPlayer)
                form.stopButton.PerformClick()
                form.playSoundPathButton.PerformClick()
                WaitUntilLoaded(form.mediaSoundPlayer)
                form.stopButton.PerformClick()
                Assert.Null(form.mediaSoundPlayer.Stream)
            End Using
        Finally
            Environment.CurrentDirectory = folder
        End Try
    End Sub

    <Fact>
    Public Sub PlaySoundFromPathWithTheFileMissingTellsTheUser()
        Dim folder As String = Environment.CurrentDirectory
        ' No C:\windows\media below the tests' own folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim told As Boolean = False
        Try
            Using form As New AudioPart1VB.main, closer As New Timer With {.Interval = 100}
                AddHandler closer.Tick, Sub()
                                            Dim shown As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                            If shown IsNot form Then told = True : shown.Close()
                                        End Sub
                form.Show()
                ' Takes up a quit that another test's Application.Exit left, which would end the message box at once.
                Application.DoEvents()
                closer.Start()
                form.playSoundPathButton.PerformClick()
            End Using
        Finally
            Environment.CurrentDirectory = folder
        End Try
        Assert.True(told)
    End Sub

    <Fact>
    Public Sub FileExitClosesTheForm()
        Dim form As New AudioPart1VB.main
        form.Show()
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    ''' <summary>Mono loads the sound on a pool thread once PlayLooping is called; Stop holds only after that.</summary>
    Private Shared Sub WaitUntilLoaded(ByVal player As System.Media.SoundPlayer)
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do Until player.IsLoadCompleted OrElse Date.Now > deadline
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(player.IsLoadCompleted)
    End Sub

    Private Class StartProbe
        Inherits AudioPart1VB.My.MyApplication

        Public Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class
End Class
