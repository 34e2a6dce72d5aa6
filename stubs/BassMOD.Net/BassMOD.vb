' Stand-in for BassMOD.Net, the .NET wrapper of the BASSMOD module-music library, which no
' registry serves and which drives a sound device. It keeps the state of the calls that the
' start window makes and plays no sound.
Public Class BassMOD
    Private Shared initialized As Boolean
    Private Shared music As Byte()

    Public Shared Function BASSMOD_Init(ByVal device As Integer, ByVal freq As Integer, ByVal flags As Integer) As Boolean
        initialized = True
        Return True
    End Function

    Public Shared Function BASSMOD_MusicLoad(ByVal data As Byte()) As Boolean
        If Not initialized OrElse data Is Nothing OrElse data.Length = 0 Then Return False
        music = data
        Return True
    End Function

    Public Shared Function BASSMOD_MusicPlay() As Boolean
        Return music IsNot Nothing
    End Function

    Public Shared Sub BASSMOD_Free()
        initialized = False
        music = Nothing
    End Sub
End Class
