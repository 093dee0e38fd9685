Imports System.IO
Imports System.Net

Public Class DriveTests
    <Fact>
    Public Sub UploadStoresTheChosenFileUnderTheIdInTheMessage()
        Fresh()
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim standIn As New DriveStandIn.DriveStandIn(folder, port)
        Environment.SetEnvironmentVariable("DRIVE_BASE_URI", standIn.BaseUri)
        Dim chosen = Path.GetTempFileName()
        Dim bytes As Byte() = {0, 1, 2, 250, 251, 255, 10, 13}
        File.WriteAllBytes(chosen, bytes)

        Dim screen = Forms.מתודות
        screen.Show()
        screen.Button3.Text = chosen
        Dim message = Click(screen.Button2)
        Assert.StartsWith("Upload success, File id is:", message)
        Dim id = message.Substring("Upload success, File id is:".Length)
        Assert.Equal(bytes, File.ReadAllBytes(Path.Combine(folder, id)))
    End Sub
End Class
