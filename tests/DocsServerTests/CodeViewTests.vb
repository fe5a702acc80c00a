Imports System.IO
Imports System.Net
Imports System.Text
Imports DocsServer_API.API

''' <summary>
''' Serves a copy of the CodeView site whose Server setting names 127.0.0.1:8741 with
''' 002_CodeView/host/start.sh, which starts the stand-in there and the site on 127.0.0.1:8742.
''' </summary>
Public Class CodeViewSite
    Implements IDisposable

    Public Const Url As String = "http://127.0.0.1:8742/Default.aspx"
    Private ReadOnly mHost As Process

    Public Sub New()
        ' The repository root lies five folders above the test output folder.
        Dim root = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
        Dim src = Path.Combine(root, "002_CodeView", "src")
        Dim site = Path.Combine(Path.GetTempPath(), "CodeViewTests")
        Directory.CreateDirectory(Path.Combine(site, "bin"))
        ' Each file keeps its place relative to src, moved under the temporary site folder, and
        ' earlier copies are overwritten.
        For Each name In Directory.GetFiles(Path.Combine(src, "bin")).Concat({Path.Combine(src, "Default.aspx"), Path.Combine(src, "Global.asax")})
            File.Copy(name, name.Replace(src, site), True)
        Next
        ' Web.config is copied with its server address moved from port 8731 to 8741, where
        ' start.sh runs the server that the site talks to.
        File.WriteAllText(Path.Combine(site, "Web.config"), File.ReadAllText(Path.Combine(src, "Web.config")).Replace("127.0.0.1:8731", "127.0.0.1:8741"))
        mHost = Process.Start("bash", String.Format("""{0}"" 8742 ""{1}""", Path.Combine(root, "002_CodeView", "host", "start.sh"), site))
        ' The first page answered without an error means the site and the stand-in are both up.
        For attempt = 1 To 120
            ' There are up to 120 tries half a second apart, about a minute; if the site never
            ' answers, the constructor returns anyway and the tests fail on their own requests.
            Try
                Call New WebClient().DownloadData(Url & "?Number=1&Customer=A")
                Exit For
            Catch ex As WebException
                Threading.Thread.Sleep(500)
            End Try
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' kill sends its default signal to the bash process started above, and the wait after it
        ' holds Dispose until that process has ended.
        Process.Start("kill", mHost.Id.ToString()).WaitForExit()
        mHost.WaitForExit()
    End Sub
End Class

''' <summary>
''' As a class fixture, one site serves every test here and is disposed after the last one.
''' </summary>
Public Class CodeViewTests
    Implements IClassFixture(Of CodeViewSite)

    <Fact>
    Public Sub DefaultAspx_AnswersThePdfOfTheIndexWithTheFieldValues()
        Dim client As New WebClient()
        Dim pdf = client.DownloadData(CodeViewSite.Url & "?Number=1&Customer=A")
        Assert.Equal("application/pdf", client.ResponseHeaders("Content-Type"))
        InitServices("127.0.0.1:8741", "sysop", "sysop", False, eNumServices.All, 400)
        ' The page's bytes must match the service's base64-decoded PDF for the same values, and a
        ' key prefixed with x/ must give the same bytes.
        Assert.Equal(Convert.FromBase64String(service_IndexAsPdf_Get(2, {"1", "A"}, False)), pdf)
        Assert.Equal(pdf, client.DownloadData(CodeViewSite.Url & "?x/Number=1&Customer=A"))
    End Sub

    <Fact>
    Public Sub DefaultAspx_GivesNoPdfForValuesOfNoIndex()
        Dim page = New WebClient().DownloadData(CodeViewSite.Url & "?Number=1&Customer=B")
        ' Values of no index must give a page that is not a PDF.
        Assert.False(Encoding.ASCII.GetString(page).StartsWith("%PDF"))
    End Sub

End Class
