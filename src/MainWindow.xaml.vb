''' <summary>
''' Plays the bundled music resource while the window is open, and opens Form2 as a modal dialog
''' from Button1.
''' </summary>
Class MainWindow

    Private Sub MainWindow_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        BassMOD.BASSMOD_Init(-1, 44100, 0)
        BassMOD.BASSMOD_MusicLoad(My.Resources.music)
        BassMOD.BASSMOD_MusicPlay()
    End Sub

    Private Sub MainWindow_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Releases the engine and the music that the Loaded handler set up.
        BassMOD.BASSMOD_Free()
    End Sub

    Private Sub Button1_Click(sender As Object, e As RoutedEventArgs) Handles Button1.Click
        Dim f As New Form2
        f.ShowDialog()
    End Sub
End Class
