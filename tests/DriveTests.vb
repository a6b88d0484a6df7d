Imports System.IO
Imports Wellaro

''' <summary>
''' Checks the Drive screen's upload and download against folders beside the program, which
''' CleanFolder empties first. An upload is expected to land in GoogleDrive/root, and a download
''' fetches GoogleDrive/YOUR_FOLDER_ID into images. Each test clicks the screen's buttons inside
''' Run, which records the title of every window that opens meanwhile and hands it to a handler or
''' closes it.
''' </summary>
Public Class DriveTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit calls this after each test, so windows left open by one test cannot block the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeWindows()
    End Sub

    <Fact>
    Public Sub Upload_PutsTheFileChosenWithBuscarArchivoIntoDriveUnderItsName()
        Dim drive = CleanFolder("GoogleDrive", "root")
        Dim chosen = Path.Combine(CleanFolder("subir"), "anuncio.png")
        File.WriteAllBytes(chosen, {1, 2, 3, 4})
        Using screen As New frmGoogleDrive
            screen.Show()
            Run(Sub() screen.btnBrowse.PerformClick(),
                Sub(picker)
                    ' Mono's file view makes thumbnails of its folder's images on a thread that waits for this
                    ' one, and a dialog closed before it ends never returns: let it settle, as a user would.
                    WaitFor(Function() False, 1)
                    ' The picker's name box is the first combo box that can be typed into; a full
                    ' path there makes the picker's current folder irrelevant.
                    Descendants(picker).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = chosen
                    Descendants(picker).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                End Sub)
            ' No handlers are passed, so Run closes whatever window the upload opens; exactly one
            ' is expected.
            Dim titles = Run(Sub() screen.btnGoogle.PerformClick())

            Assert.Equal(chosen, screen.filePath.Text)
            Assert.Single(titles)
            Assert.Equal({1, 2, 3, 4}, File.ReadAllBytes(Path.Combine(drive, "anuncio.png")))
        End Using
    End Sub

    <Fact>
    Public Sub Upload_BeforeAFileIsChosen_OrWhenDriveRefusesIt_ReportsAnError()
        Dim chosen = Path.Combine(CleanFolder("subir"), "anuncio.png")
        File.WriteAllBytes(chosen, {1, 2, 3, 4})
        ' A folder of the same name in Drive's root makes the upload fail.
        Directory.CreateDirectory(Path.Combine(CleanFolder("GoogleDrive", "root"), "anuncio.png"))
        Using screen As New frmGoogleDrive
            screen.Show()
            ' With filePath still empty this click has nothing to send. The second click runs
            ' after filePath is set directly, skipping the picker, and meets the folder of the
            ' same name.
            Dim titles = Run(Sub() screen.btnGoogle.PerformClick())
            screen.filePath.Text = chosen
            titles.AddRange(Run(Sub() screen.btnGoogle.PerformClick()))

            Assert.Equal({"Error: Hubo un problema", "Error: Hubo un problema"}, titles)
        End Using
    End Sub

    <Fact>
    Public Sub Download_FetchesEveryFileOfTheDriveFolderIntoImages_AndReportsAFailure()
        Dim drive = CleanFolder("GoogleDrive", "YOUR_FOLDER_ID")
        Dim images = CleanFolder("images")
        File.WriteAllText(Path.Combine(drive, "A_uno.png"), "uno")
        File.WriteAllText(Path.Combine(drive, "dos.jpg"), "dos")
        Using screen As New frmGoogleDrive
            screen.Show()
            ' Removing images after the screen is up leaves the first download nowhere to write.
            Directory.Delete(images)
            Dim failed = False
            Dim titles = Run(Sub()
                                 screen.btndownload.PerformClick()
                                 ' Keeps messages flowing until the error window has been handled,
                                 ' because the click may return before the download fails.
                                 WaitFor(Function() failed)
                             End Sub,
                             Sub(w)
                                 failed = True
                                 w.Close()
                             End Sub)
            Assert.Equal({"Error: Hubo un problema"}, titles)

            CleanFolder("images")
            screen.btndownload.PerformClick()

            ' WaitFor gives up after its default 15 seconds, so a download that never completes
            ' fails here instead of hanging.
            Assert.True(WaitFor(Function() Directory.GetFiles(images).Length = 2))
            Assert.Equal("uno", File.ReadAllText(Path.Combine(images, "A_uno.png")))
            Assert.Equal("dos", File.ReadAllText(Path.Combine(images, "dos.jpg")))
        End Using
    End Sub

End Class
