' Supplies the BassMOD.Net assembly from embedded resource bytes when the runtime cannot find it,
' and exposes metadata for the running executable.
Imports System.Windows

Partial Public Class Application

    Private WithEvents MyDomain As AppDomain = AppDomain.CurrentDomain

    Private Function MyDomain_AssemblyResolve(ByVal sender As Object, ByVal args As ResolveEventArgs) As System.Reflection.Assembly Handles MyDomain.AssemblyResolve
        ' Matches by substring, so any requested name containing BassMOD.Net gets the embedded
        ' copy whatever its version or culture. Returning Nothing leaves the normal resolution
        ' failure in place.
        If args.Name.Contains("BassMOD.Net") Then
            Return System.Reflection.Assembly.Load(My.Resources.BassMOD_Net)
        End If
        Return Nothing
    End Function

    Friend ReadOnly Property Info() As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
        <Global.System.Diagnostics.DebuggerHidden()>
        Get
            Return New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(System.Reflection.Assembly.GetExecutingAssembly())
        End Get
    End Property

End Class
