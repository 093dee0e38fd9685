Imports System.IO
Imports System.Net

Public Class DriveTests
    ''' <summary>
    ''' Binding port 0 lets the system pick a free loopback port, which is then released for the
    ''' caller to use.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    <Fact>
    Public Sub UploadStoresTheChosenFileUnderTheIdInTheMessage()
        Fresh()
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim standIn As New DriveStandIn.DriveStandIn(folder, FreePort())
        Environment.SetEnvironmentVariable("DRIVE_BASE_URI", standIn.BaseUri)
        ' The .txt extension is what makes the expected mimeType text/plain in the stored
        ' metadata.
        Dim chosen = Path.ChangeExtension(Path.GetTempFileName(), ".txt")
        Dim bytes As Byte() = {0, 1, 2, 250, 251, 255, 10, 13}
        File.WriteAllBytes(chosen, bytes)

        Dim screen = Forms.מתודות
        screen.Show()
        ' The path is written into Button3.Text directly, in place of being chosen through a
        ' dialog.
        screen.Button3.Text = chosen
        Dim message = Click(screen.Button2)
        Assert.StartsWith("Upload success, File id is:", message)
        Dim id = message.Substring("Upload success, File id is:".Length)
        Assert.Equal(bytes, File.ReadAllBytes(Path.Combine(folder, id)))
        Dim metadata = Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllText(Path.Combine(folder, id & ".json")))
        Assert.Equal({Path.GetFileName(chosen), "text/plain"}, {metadata("name").ToString(), metadata("mimeType").ToString()})
    End Sub

    <Fact>
    Public Sub UploadWithoutAChosenFileOrAReachableDriveSaysSo()
        Fresh()
        ' The stand-in stores the sign-in token; nothing listens where the upload is sent.
        Dim standIn As New DriveStandIn.DriveStandIn(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N")), FreePort())
        ' A second free port that nothing listens on, so the upload cannot connect.
        Environment.SetEnvironmentVariable("DRIVE_BASE_URI", "http://127.0.0.1:" & FreePort() & "/drive/v3/")
        Dim screen = Forms.מתודות
        screen.Show()
        ' Before Button3.Text holds a path, the click reports that no file is chosen.
        Assert.Equal("Choose a file to upload first", Click(screen.Button2))
        screen.Button3.Text = Path.GetTempFileName()
        Assert.StartsWith("Upload failed: ", Click(screen.Button2))
    End Sub
End Class
