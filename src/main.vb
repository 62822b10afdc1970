''' <summary>
''' Plays a looping "tada" sound from either an embedded resource or a fixed file path through one
''' shared SoundPlayer, so the stop button halts whichever sound is playing. Each play button
''' replaces the player's source before looping, so the new sound takes over from any sound already
''' playing.
''' </summary>
Public Class main
    Friend WithEvents mediaSoundPlayer As New System.Media.SoundPlayer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub playSoundResourcesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playSoundResourcesButton.Click
        mediaSoundPlayer.Stream = My.Resources.tada
        mediaSoundPlayer.PlayLooping()
    End Sub

    Private Sub playSoundPathButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playSoundPathButton.Click
        Dim filePath As String = "C:\windows\media\tada.wav"
        ' Clearing the stream left by the resource button makes the file path the player's only
        ' source.
        mediaSoundPlayer.Stream = Nothing
        mediaSoundPlayer.SoundLocation = filePath
        ' Load reads the file here, so a missing file is told to the user and not thrown on the player's thread.
        Try
            mediaSoundPlayer.Load()
            mediaSoundPlayer.PlayLooping()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub stopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopButton.Click
        ' Stop ends the loop started by either play button.
        mediaSoundPlayer.Stop()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub
End Class
