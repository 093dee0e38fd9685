' Uploads a file the user picks to Google Drive. Button3 stores the chosen path as its own
' caption, and Button2 reads the path back from that caption. On the first upload, Button2 signs
' in through createservice. It then reads the whole file into memory and creates it in Drive with
' a MIME type taken from the file extension. It reports either the new file id or the error.
' Button1 closes the window and shows Form2 again.
Imports Google.Apis.Drive.v3
Imports Google.Apis.Drive.v3.Data
Imports System.IO
Imports Google.Apis.Services
Imports Google.Apis.Auth.OAuth2
Imports System.Threading
Imports Google.Apis.Util.Store

Public Class מתודות

    ''' <summary>
    ''' Button2 treats the service as signed in only when its ApplicationName matches the one
    ''' createservice sets. This initial instance never has that name.
    ''' </summary>
    Dim service As New DriveService

    Private Sub createservice()
        Dim clientId As String = "YOUR_CLIENT_ID"
        Dim clientSecret As String = "YOUR_CLIENT_SECRET"
        ' .Result blocks the UI thread until the browser sign-in finishes. A refusal arrives as an
        ' exception, which Button2_Click catches.
        Dim credential As UserCredential = GoogleWebAuthorizationBroker.AuthorizeAsync(
            New ClientSecrets With {.ClientId = clientId, .ClientSecret = clientSecret},
            {DriveService.Scope.Drive},
            "user",
            CancellationToken.None,
            Nothing,
            Nothing).Result
        ' This replaces the credential-less instance created with the field. With DRIVE_BASE_URI
        ' unset, BaseUri is Nothing and the library uses the real Drive.
        service = New DriveService(New BaseClientService.Initializer With {
            .HttpClientInitializer = credential,
            .ApplicationName = "Google Drive Peulots",
            .BaseUri = Environment.GetEnvironmentVariable("DRIVE_BASE_URI")
        })
    End Sub
    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Until a file is chosen, the caption of Button3 is the designer's and names no file.
        If Not IO.File.Exists(Button3.Text) Then
            MessageBox.Show("Choose a file to upload first")
            Exit Sub
        End If
        ' Because createservice runs only on this path, sign-in happens once per window after it
        ' first succeeds.
        If service.ApplicationName <> "Google Drive Peulots" Then
            ' A failed or refused sign-in leaves the service as it was, so the next upload tries again.
            Try
                createservice()
            Catch ex As Exception
                MessageBox.Show("Sign-in failed: " + ex.Message)
                Exit Sub
            End Try
        End If
        Dim filemetadata As New Data.File
        filemetadata.Name = IO.Path.GetFileName(Button3.Text)
        ' The type comes from the extension alone. An unknown extension maps to
        ' application/octet-stream.
        filemetadata.MimeType = System.Web.MimeMapping.GetMimeMapping(Button3.Text)
        ' The whole file is held in memory for the upload, so its size is limited by available
        ' memory.
        Dim bytes As Byte() = IO.File.ReadAllBytes(Button3.Text)
        Dim stream As New System.IO.MemoryStream(bytes)
        Dim request As FilesResource.CreateMediaUpload = service.Files.Create(filemetadata, stream, filemetadata.MimeType)
        ' Upload runs synchronously, so the window stops responding until the transfer ends.
        Dim progress = request.Upload()
        If progress.Status <> Google.Apis.Upload.UploadStatus.Completed Then
            MessageBox.Show("Upload failed: " + progress.Exception.Message)
            Exit Sub
        End If
        ' ResponseBody holds the metadata Drive returns for the created file, including its Id.
        Dim file As Data.File = request.ResponseBody
        MessageBox.Show("Upload success, File id is:" + file.Id)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim dialog As New OpenFileDialog
        If dialog.ShowDialog = DialogResult.OK Then
            ' The caption doubles as the stored path that Button2_Click checks and uploads.
            Button3.Text = dialog.FileName
        End If

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Form2 is shown after closing, so the app keeps a visible window.
        Me.Close()
        Form2.Visible = True
    End Sub
End Class
