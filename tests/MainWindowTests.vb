Imports System.IO
Imports Wellaro

''' <summary>
''' Checks the program's start and exit, the Administracion password dialog, and the sponsor images
''' that the main window fetches from the Drive folder and shows in turn. Windows are driven with
''' Click and Run, or at start-up by a timer that fires inside the program's own message loop.
''' Dispose runs after each test and disposes any window left open.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeWindows()
    End Sub

    <Fact>
    Public Sub Start_ShowsMainWindowWithItsMenu_AndCerrarAplicacionEndsTheProgram()
        ' Run on the application object shows the main window and does not return until the
        ' program ends, so the checks run from a timer queued before it.
        Dim app As New Global.Wellaro.My.MyApplication
        Dim menu As List(Of String) = Nothing
        Dim mainWindow As Form = Nothing
        Dim atStart As New Timer With {.Interval = 300}
        AddHandler atStart.Tick, Sub()
                                     ' Stopped first so the tick runs only once.
                                     atStart.Stop()
                                     mainWindow = Application.OpenForms.OfType(Of frmMain)().Single()
                                     menu = CType(mainWindow, frmMain).pnlMain.Controls.OfType(Of Label)().Select(Function(l) l.Text).ToList()
                                     ' Ends the program, which lets app.Run return; without this
                                     ' click the test would never get past it.
                                     Click(CType(mainWindow, frmMain).lblCerrarAplicacion)
                                 End Sub
        atStart.Start()
        app.Run(New String() {})

        Assert.IsType(Of frmMain)(mainWindow)
        ' Sorted, so the order of the menu labels does not matter.
        Assert.Equal({"Administracion", "Cerrar Aplicacion", "Crear Presupuesto", "Registrar Gastos", "Ver Reportes"}, menu.OrderBy(Function(t) t))
        Assert.True(mainWindow.IsDisposed)
    End Sub

    <Fact>
    Public Sub Administracion_RefusesAWrongPassword_AndTheRightOneOpensTheDriveScreen()
        ' Read from the same configuration setting, so the test holds no password of its own.
        Dim password = Configuration.ConfigurationManager.AppSettings("AdminPassword")
        Using main As New frmMain
            Dim box As frmPassword = Nothing
            ' The first window, the password box, gets the handler. Run closes the denial message
            ' and the Drive screen that open while the handler runs.
            Dim titles = Run(Sub() Click(main.lblAdmin),
                             Sub(w)
                                 box = CType(w, frmPassword)
                                 box.txtPassword.Text = "no-es-la-clave"
                                 box.btnEntrar.PerformClick()
                                 box.txtPassword.Text = password
                                 box.btnEntrar.PerformClick()
                             End Sub)

            Assert.Equal({"Administracion", "Error: Acceso Denegado", "frmGoogleDrive"}, titles)
            ' Entering the right password disposes the box as well as opening the Drive screen.
            Assert.True(box.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub Sponsors_AreFetchedFromDriveAtStart_AndShownInTurnWithTheirAddress_EachReleasedWhenReplaced()
        Dim drive = CleanFolder("GoogleDrive", "YOUR_FOLDER_ID")
        Dim images = CleanFolder("images")
        ' A file already in images must be gone once the window has fetched its images.
        File.WriteAllText(Path.Combine(images, "A_viejo.png"), "left from an earlier run")
        For Each name In {"A_name.png", "A_tienda^ofertas.png", "logo.png"}
            ' Real bitmaps, since the window loads each one as an image.
            Using picture As New Drawing.Bitmap(8, 8)
                picture.Save(Path.Combine(drive, name))
            End Using
        Next

        Using main As New frmMain
            ' Both intervals are shortened so that several turns pass within WaitFor's limit.
            main.timeImages.Interval = 200
            main.timeGoogle.Interval = 400
            main.Show()
            Ui.WaitFor(Function() main.PictureBox1.BackgroundImage IsNot Nothing)
            Dim first = main.PictureBox1.BackgroundImage
            Dim titles As New HashSet(Of String)
            ' HashSet.Add returns False for a title already seen, so this samples the title on
            ' every pass until three different ones have appeared.
            Ui.WaitFor(Function() titles.Add(main.Text) AndAlso titles.Count = 3)

            Assert.False(File.Exists(Path.Combine(images, "A_viejo.png")))
            Assert.Equal({"A_name.png", "A_tienda^ofertas.png", "logo.png"}, Directory.GetFiles(images).Select(AddressOf Path.GetFileName).OrderBy(Function(n) n))
            Assert.Contains("wellaro (Presupuesto) - Auspiciado por (www.name.com)", titles)
            ' In this title the ^ of the file name appears as /.
            Assert.Contains("wellaro (Presupuesto) - Auspiciado por (tienda/ofertas)", titles)
            Assert.Contains("wellaro (Presupuesto) - visitanos www.wellaro.example", titles)
            Assert.NotNull(main.PictureBox1.BackgroundImage)
            ' The image shown before is disposed, which releases its file.
            Assert.Throws(Of ArgumentException)(Function() first.Width)
        End Using
    End Sub

End Class
