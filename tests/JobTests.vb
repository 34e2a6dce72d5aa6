''' <summary>
''' Each Form2 test points the working directory at a new temp folder through ShowInfo, so the form
''' writes or reads its nfo there; the last test loads an embedded assembly.
''' </summary>
Public Class JobTests

    ' Shows Form2 with the working directory set to dir and returns the text of its iNFO box.
    Private Shared Function ShowInfo(dir As String) As String
        Environment.CurrentDirectory = dir
        Using f As New Sacred3TALREFEN.Form2
            f.Show()
            ' The text is read here, before Using disposes the form on return.
            Return f.Controls("iNFO").Text
        End Using
    End Function

    <Fact>
    Public Sub Form2WritesTheBundledNfoAndShowsItAsCodePage437()
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim text = ShowInfo(dir)
        Assert.True(File.Exists(Path.Combine(dir, "deviatedTALREFEN2.nfo")))
        ' Finding this box-drawing character indicates that the written file was decoded as code
        ' page 437.
        Assert.Contains("╔", text)
    End Sub

    <Fact>
    Public Sub Form2ShowsAnNfoAlreadyInTheWorkingDirectoryAndLeavesIt()
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim nfo = Path.Combine(dir, "deviatedTALREFEN2.nfo")
        ' Under code page 437 these bytes decode to the string asserted below; the second assert
        ' checks that the form left them unchanged.
        Dim bytes As Byte() = {&HDB, &H20, &H6F, &H77, &H6E}
        File.WriteAllBytes(nfo, bytes)
        Assert.Equal("█ own", ShowInfo(dir))
        Assert.Equal(bytes, File.ReadAllBytes(nfo))
    End Sub

    <Fact>
    Public Sub BassMODNetResourceLoadsAsTheAssembly()
        Dim resources As New Resources.ResourceManager("Sacred3TALREFEN.Resources", GetType(Sacred3TALREFEN.Form2).Assembly)
        Dim dll = CType(resources.GetObject("BassMOD_Net"), Byte())
        Assert.Equal("BassMOD.Net", Reflection.Assembly.Load(dll).GetName().Name)
    End Sub
End Class
