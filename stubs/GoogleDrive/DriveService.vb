' Stand-in for the Google Drive v2 client (Google.Apis.Drive.v2 and .Data, not served on NuGet)
' and for the Drive server, which cannot be reached from here. A folder of this machine stands for
' Drive: each Drive folder id is a subfolder of it, and a file's id is its path below it. The
' folder is the appSetting "DriveFolder" (default: GoogleDrive beside the program).
' Authentication stays with the real Google.Apis.Auth; only the members frmGoogleDrive calls.
Imports System.Configuration
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Threading.Tasks
Imports Google.Apis.Services
Imports Google.Apis.Upload

Namespace Global.Google.Apis.Drive.v2

    Public Class DriveService
        Public Class Scope
            Public Const Drive As String = "https://www.googleapis.com/auth/drive"
        End Class

        Public Property ApplicationName As String
        Public ReadOnly Property Files As New FilesResource

        Public Sub New()
        End Sub

        Public Sub New(initializer As BaseClientService.Initializer)
            ApplicationName = initializer.ApplicationName
        End Sub
    End Class

    Public Class FilesResource
        Friend Shared ReadOnly Property Root As String
            Get
                Return Path.Combine(Application.StartupPath, If(ConfigurationManager.AppSettings("DriveFolder"), "GoogleDrive"))
            End Get
        End Property

        Public Function List() As ListRequest
            Return New ListRequest
        End Function

        Public Function Insert(body As Data.File, stream As Stream, contentType As String) As InsertMediaUpload
            Return New InsertMediaUpload With {.Body = body, .Content = stream}
        End Function

        Public Function [Get](fileId As String) As GetRequest
            Return New GetRequest With {.FileId = fileId}
        End Function

        Public Class ListRequest
            ' Drive's query language; the folder is the first quoted id, as in "parents in 'ID'".
            Public Property Q As String

            Public Function ExecuteAsync() As Task(Of Data.FileList)
                Return Task.Run(Function()
                                    Dim folder = Regex.Match(If(Q, ""), "'([^']*)'").Groups(1).Value
                                    Dim dir = Path.Combine(Root, folder)
                                    Dim found = If(Directory.Exists(dir), Directory.GetFiles(dir), New String() {})
                                    Return New Data.FileList With {.Items = found.Select(Function(f) New Data.File With {
                                        .Id = folder & "/" & Path.GetFileName(f), .OriginalFilename = Path.GetFileName(f)}).ToList()}
                                End Function)
            End Function
        End Class

        Public Class InsertMediaUpload
            Friend Body As Data.File
            Friend Content As Stream

            ' A file with no parents goes to Drive's "root" folder, named by its title (else a new
            ' id). As the real client's, a failure is not thrown but returned in the progress.
            Public Function Upload() As IUploadProgress
                Try
                    Dim name = If(String.IsNullOrEmpty(Body.Title), Guid.NewGuid().ToString("N"), Body.Title)
                    Directory.CreateDirectory(Path.Combine(Root, "root"))
                    Using target = File.Create(Path.Combine(Root, "root", name))
                        Content.CopyTo(target)
                    End Using
                    Return New Progress With {.Status = UploadStatus.Completed, .BytesSent = Content.Length}
                Catch ex As Exception
                    Return New Progress With {.Status = UploadStatus.Failed, .Exception = ex}
                End Try
            End Function

            Private Class Progress
                Implements IUploadProgress
                Public Property Status As UploadStatus Implements IUploadProgress.Status
                Public Property BytesSent As Long Implements IUploadProgress.BytesSent
                Public Property Exception As Exception Implements IUploadProgress.Exception
            End Class
        End Class

        Public Class GetRequest
            Friend FileId As String

            Public Sub Download(stream As Stream)
                Using source = File.OpenRead(Path.Combine(Root, FileId))
                    source.CopyTo(stream)
                End Using
            End Sub
        End Class
    End Class

End Namespace

Namespace Global.Google.Apis.Drive.v2.Data

    Public Class File
        Public Property Id As String
        Public Property Title As String
        Public Property OriginalFilename As String
        Public Property MimeType As String
    End Class

    Public Class FileList
        Public Property Items As IList(Of File)
    End Class

End Namespace
