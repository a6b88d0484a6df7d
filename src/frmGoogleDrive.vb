' Uploads a chosen local file to Google Drive and downloads the files of one Drive folder into an
' images folder beside the program. Both paths use the shared service field, which createservice
' rebuilds from a service-account key whenever its ApplicationName does not match the expected
' string. Browsing only fills filePath; the Google button then uploads that path.
Imports Google.Apis.Auth.OAuth2
Imports Google.Apis.Drive.v2
Imports Google.Apis.Drive.v2.Data
Imports Google.Apis.Services
Imports Google.Apis.Upload
Imports System.IO
Public Class frmGoogleDrive
    Dim service As New DriveService
    Private Sub createservice()
        Dim KeyPath As String = Application.StartupPath + "\YOUR_SERVICE_ACCOUNT_KEY.JSON"
        ' The key file is read from the program's own folder and scoped to full Drive access.
        Dim credentials = GoogleCredential.FromFile(KeyPath).CreateScoped(DriveService.Scope.Drive)
        service = New DriveService(New BaseClientService.Initializer With {
            .HttpClientInitializer = credentials
            }
        )
    End Sub
    Private Sub uploadFile(vfilepath As String)

        If service.ApplicationName <> "Google Drive API Presupuesto" Then createservice()


        ' The file keeps its name in Drive.
        Dim MyFile As New Google.Apis.Drive.v2.Data.File() With {.Title = Path.GetFileName(vfilepath)}
        ' The whole file is loaded into memory before the upload starts.
        Dim byteArray As Byte() = System.IO.File.ReadAllBytes(vfilepath)
        Dim stream As New System.IO.MemoryStream(byteArray)
        Dim request As FilesResource.InsertMediaUpload = service.Files.Insert(MyFile, stream, MyFile.MimeType)
        ' Upload does not throw: a failure comes back in its progress.
        Dim progress As IUploadProgress = request.Upload()
        If progress.Status <> UploadStatus.Completed Then
            ' The failure is shown here and the sub returns without throwing, so btnGoogle's catch
            ' sees only errors raised outside the upload itself, such as a path ReadAllBytes
            ' cannot open.
            MsgBox("Upload of file (" + vfilepath + ") Failed: " + progress.Exception.Message, MsgBoxStyle.Critical, "Error: Hubo un problema")
            Exit Sub
        End If

        MsgBox("Upload of file (" + vfilepath + ") Finished!!!")
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        Dim OpenDialog As New OpenFileDialog
        If OpenDialog.ShowDialog = DialogResult.OK Then
            filePath.Text = OpenDialog.FileName
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnGoogle_Click(sender As Object, e As EventArgs) Handles btnGoogle.Click
        ' Before a file is chosen, filePath holds its placeholder text, which names no file.
        Try
            uploadFile(filePath.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error: Hubo un problema")
        End Try
    End Sub

    Private Sub frmGoogleDrive_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Exceptions raised after the Await resume inside this Try and are still caught.
    ''' </summary>
    Public Async Sub btndownload_Click() Handles btndownload.Click
        Try
            If service.ApplicationName <> "Google Drive API Presupuesto" Then createservice()
            Dim listRequest As FilesResource.ListRequest = service.Files.List()
            listRequest.Q = "parents in 'YOUR_FOLDER_ID'"
            Dim JsonRes As FileList = Await listRequest.ExecuteAsync()
            ' GetFullPath keeps the trailing separator, so the prefix test below cannot match a
            ' sibling folder such as images2.
            Dim imagesDir As String = Path.GetFullPath(Application.StartupPath & "\images\")
            For Each file In JsonRes.Items
                Dim fileId = file.Id
                Dim targetPath As String = Path.GetFullPath(imagesDir & file.OriginalFilename)
                ' Skips names that resolve outside imagesDir or to the folder itself; for example
                ' an OriginalFilename of "..\a.txt" resolves to the startup folder, fails
                ' StartsWith and is not written.
                If targetPath.Length <= imagesDir.Length OrElse Not targetPath.StartsWith(imagesDir, StringComparison.OrdinalIgnoreCase) Then
                    Continue For
                End If
                ' FileMode.Create overwrites any local file with the same name.
                Using fs = New FileStream(targetPath, FileMode.Create, FileAccess.ReadWrite)
                    service.Files.Get(fileId).Download(fs)
                End Using
            Next
        Catch ex As Exception
            ' Nothing or only part was downloaded.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error: Hubo un problema")
        End Try
    End Sub
End Class
