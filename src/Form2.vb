' Shows an NFO text file from the current directory, writing it out from embedded resources first
' if it is absent. A one-millisecond dispatcher timer, started on load and stopped on close, polls
' the Escape key to close the window.
Imports System.Windows.Threading
Imports System.IO
Imports System.Text

Public Class Form2
    Private keyTimer As New System.Windows.Threading.DispatcherTimer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        keyTimer.Interval = TimeSpan.FromMilliseconds(1)
        AddHandler keyTimer.Tick, AddressOf KeyTimer_Tick
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iNFO.SelectionStart = 0

        Dim tPath As String = System.Environment.CurrentDirectory

        If Not System.IO.File.Exists(tPath & "\deviatedTALREFEN2.nfo") Then
            System.IO.File.WriteAllBytes(tPath & "\deviatedTALREFEN2.nfo", My.Resources.deviatedTALREFEN2)
        End If
        ' Code page 437 maps the NFO's box-drawing bytes to their intended characters instead of
        ' reading them as UTF-8.
        Dim textEncoding As Encoding = Encoding.GetEncoding(437)

        Dim nfoReader As IO.StreamReader = New IO.StreamReader(tPath & "\deviatedTALREFEN2.nfo", textEncoding)
        iNFO.Text = nfoReader.ReadToEnd()
        nfoReader.Close()

        keyTimer.Start()
    End Sub

    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        keyTimer.Stop()
    End Sub

    Public Declare Function GetAsyncKeyState Lib "USER32" (ByVal vKey As Integer) As Short

    Private Sub KeyTimer_Tick(sender As Object, e As EventArgs)
        ' Any nonzero result counts, so the key being held or pressed since the last poll closes
        ' the form, even while another window has focus.
        If Form2.GetAsyncKeyState(Keys.Escape) <> 0 Then
            Me.Close()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
