' Stand-in for Google Drive and Google's sign-in, which can't be reached from every machine.
' On start it stores a fresh sign-in token for "user" where the Google.Apis library looks first,
' then takes the resumable uploads that DriveService sends with that token, keeping each
' uploaded file under its new id, and its metadata as id.json, in the folder it is given.
Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Auth.OAuth2.Responses
Imports Google.Apis.Util.Store
Imports Newtonsoft.Json.Linq

Public Class DriveStandIn
    Private ReadOnly listener As New HttpListener
    Private ReadOnly folder As String
    Private ReadOnly token As String = Guid.NewGuid().ToString("N")
    ' Metadata of each upload session, by the id its file gets.
    Private ReadOnly sessions As New Dictionary(Of String, JObject)
    Private ReadOnly root As String

    ''' <summary>
    ''' The address to give BaseClientService.Initializer.BaseUri.
    ''' </summary>
    Public ReadOnly Property BaseUri As String

    Public Sub New(folder As String, port As Integer)
        Me.folder = folder
        Directory.CreateDirectory(folder)
        root = "http://127.0.0.1:" & port & "/"
        BaseUri = root & "drive/v3/"
        Dim store As New FileDataStore(GoogleWebAuthorizationBroker.Folder)
        store.StoreAsync("user", New TokenResponse With {.AccessToken = token, .TokenType = "Bearer",
                                                         .ExpiresInSeconds = 3600, .IssuedUtc = DateTime.UtcNow}).Wait()
        listener.Prefixes.Add(root)
        listener.Start()
        Dim serving As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context = listener.GetContext()
            Try
                Answer(context.Request, context.Response)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
                context.Response.StatusCode = 500
            End Try
            context.Response.Close()
        End While
    End Sub

    Private Sub Answer(request As HttpListenerRequest, response As HttpListenerResponse)
        Dim id = request.QueryString("upload_id")
        If request.Headers("Authorization") <> "Bearer " & token Then
            response.StatusCode = 401
        ElseIf request.HttpMethod = "POST" AndAlso request.Url.AbsolutePath = "/upload/drive/v3/files" Then
            Dim body = request.InputStream
            If request.Headers("Content-Encoding") = "gzip" Then body = New GZipStream(body, CompressionMode.Decompress)
            Dim metadata = New StreamReader(body).ReadToEnd()
            id = Guid.NewGuid().ToString("N")
            sessions(id) = JObject.Parse(metadata)
            response.AddHeader("Location", root & "upload/drive/v3/files?uploadType=resumable&upload_id=" & id)
        ElseIf request.HttpMethod = "PUT" AndAlso id IsNot Nothing AndAlso sessions.ContainsKey(id) Then
            ' Content-Range: "bytes first-last/total", or "bytes */total" when no bytes are sent.
            Dim total = CLng(request.Headers("Content-Range").Split("/"c)(1))
            Dim received As Long
            Using file As New FileStream(Path.Combine(folder, id), FileMode.Append)
                request.InputStream.CopyTo(file)
                received = file.Length
            End Using
            If received < total Then
                response.StatusCode = 308
                response.AddHeader("Range", "bytes=0-" & (received - 1))
            Else
                Dim created = sessions(id)
                created("id") = id
                File.WriteAllText(Path.Combine(folder, id & ".json"), created.ToString())
                Dim answer = Text.Encoding.UTF8.GetBytes(created.ToString())
                response.ContentType = "application/json; charset=UTF-8"
                response.OutputStream.Write(answer, 0, answer.Length)
            End If
        Else
            response.StatusCode = 404
        End If
    End Sub

    ''' <summary>
    ''' Arguments: the folder that keeps the uploaded files, and the port on 127.0.0.1.
    ''' </summary>
    Public Shared Sub Main(args As String())
        Dim standIn As New DriveStandIn(args(0), CInt(args(1)))
        Console.WriteLine("Drive stand-in at " & standIn.BaseUri & ", files in " & Path.GetFullPath(args(0)))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Class
