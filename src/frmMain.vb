' Main window that rotates sponsor images from the startup folder's images directory on a timer,
' shows a web address derived from each file name in TextBox1 and the window title, and opens that
' address in a separate thread when the picture is clicked. The expense and report buttons first
' check the LocalDB database for a budget row for the current month before opening their dialogs.
' A second timer launches one background download and then turns itself off.
Imports System.Data.SqlClient
Imports System.Threading
Public Class frmMain
    ''' <summary>
    ''' Position in ListBox1 of the next image to show; it advances once per image tick and wraps to
    ''' 0.
    ''' </summary>
    Dim i = 0
    ''' <summary>
    ''' Keeps the folder-clearing step in the image tick to a single run.
    ''' </summary>
    Dim fileDelete As Boolean = True
    Private Sub picExit_Click(sender As Object, e As EventArgs) Handles picExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub picPresupuesto_Click(sender As Object, e As EventArgs) Handles picPresupuesto.Click
        'abrir la forma Presupuesto
        frmPresupuesto.ShowDialog()

    End Sub



    ''' <summary>
    ''' Rebuilds the file list on every tick, so files added to or removed from the folder are
    ''' picked up on the next cycle.
    ''' </summary>
    Private Sub timeImages_Tick(sender As Object, e As EventArgs) Handles timeImages.Tick

        ListBox1.Items.Clear()

        Try

            Try
                ' This array is filled before the deletion below, so on the first tick it still
                ' holds the names of the files just deleted.
                Dim fileEntries As String() = IO.Directory.GetFiles(IO.Path.Combine(Application.StartupPath, "images"))
                ' Process the list of files found in the directory. 

                If fileDelete = True Then


                    ' Runs only on the first tick, since fileDelete is then set False for the life
                    ' of the form.
                    Dim direct() As String = System.IO.Directory.GetFiles(Application.StartupPath & "\images", "*.*", System.IO.SearchOption.TopDirectoryOnly)

                    For Each strFichero As String In direct
                        System.IO.File.Delete(strFichero)
                    Next
                    fileDelete = False
                End If

                For Each fileName As String In fileEntries
                    ListBox1.Items.Add(fileName)

                Next
            Catch ex As Exception

            End Try

            Try
                ' Any failure loading or naming the image is swallowed, so the tick still advances
                ' i. The image shown before is disposed once the next one is in place, which
                ' releases its file.
                Dim previousImage As Image = PictureBox1.BackgroundImage
                PictureBox1.BackgroundImage = System.Drawing.Image.FromFile(ListBox1.Items(i).ToString())
                If previousImage IsNot Nothing Then previousImage.Dispose()

                ' Strips the folder path and separator, leaving only the bare file name.
                TextBox1.Text = Replace(ListBox1.Items(i).ToString(), IO.Path.Combine(Application.StartupPath, "images") & IO.Path.DirectorySeparatorChar, "")


                ' Only names starting with "A" are sponsor names; every other name falls back to
                ' the fixed default address and title.
                If Mid(TextBox1.Text, 1, 1) = "A" Then

                    TextBox1.Text = Replace(TextBox1.Text, "A_", "")

                    ' A "^" stands for "/" in a path, so the name is used as given without its
                    ' extension.
                    If TextBox1.Text.Contains("^") Then
                        TextBox1.Text = Replace(TextBox1.Text, "^", "/")
                        TextBox1.Text = Replace(TextBox1.Text, ".jpg", "")
                        TextBox1.Text = Replace(TextBox1.Text, ".png", "")

                        ' A name whose first character after this mapping is "x" is replaced by a
                        ' fixed survey address.
                        If Mid(TextBox1.Text, 1, 1) = "x" Then
                            TextBox1.Text = "https://encuesta.example/to/formulario"
                        End If


                    Else
                        TextBox1.Text = Replace(TextBox1.Text, ".jpg", ".com")
                        TextBox1.Text = Replace(TextBox1.Text, ".png", ".com")
                        TextBox1.Text = "www." & TextBox1.Text
                    End If
                    Text = "wellaro (Presupuesto) - Auspiciado por (" & TextBox1.Text & ")"
                Else
                    TextBox1.Text = "www.wellaro.example"
                    Text = "wellaro (Presupuesto) - visitanos www.wellaro.example"
                End If

            Catch ex As Exception
            End Try

            ' Reached even when loading failed. With an empty list, Items(0) throws, i becomes 1,
            ' and since 1 > -1 it is reset to 0.
            i += 1

            If i > ListBox1.Items.Count - 1 Then
                i = 0
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub lblCrearPresupuesto_Click(sender As Object, e As EventArgs) Handles lblCrearPresupuesto.Click
        'abrir la forma Presupuesto
        picPresupuesto_Click(sender, e)

    End Sub

    Private Sub lblCerrarAplicacion_Click(sender As Object, e As EventArgs) Handles lblCerrarAplicacion.Click
        picExit_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Opens the expense dialog only when PresupuesteDetail already has a row for the current
    ''' month; any database error is shown in a message box.
    ''' </summary>
    Private Sub picGastos_Click(sender As Object, e As EventArgs) Handles picGastos.Click
        Try
            Dim dbconex As New SqlConnection
            dbconex.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            dbconex.Open()
            Dim Statement As String
            Statement = "Select * From PresupuestoDetail Where MonthYear = @MonthYear"

            Dim sqlCmd As New SqlCommand(Statement, dbconex)
            ' The key joins the year and month with no padding, so March 2024 gives "20243" and
            ' November 2024 gives "202411".
            sqlCmd.Parameters.AddWithValue("@MonthYear", CStr(Year(Today)) & CStr(Month(Today)))
            Dim reader As SqlDataReader = sqlCmd.ExecuteReader
            If reader.HasRows = True Then
                ' The reader is closed before the modal dialog opens, so the connection isn't left
                ' with an open reader while the dialog runs.
                reader.Close()
                frmRegistrarGastos.ShowDialog()

            Else
                MsgBox("Primero debe crear el presupuesto del mes", MsgBoxStyle.Exclamation, "No existe Presupuesto")
            End If
            dbconex.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try




    End Sub

    ''' <summary>
    ''' Runs the same current-month check as the expense button, but opens the report dialog.
    ''' </summary>
    Private Sub picReportes_Click(sender As Object, e As EventArgs) Handles picReportes.Click
        Try
            Dim dbconex As New SqlConnection
            dbconex.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            dbconex.Open()
            Dim Statement As String
            Statement = "SELECT * From PresupuestoDetail Where MonthYear = @MonthYear"
            Dim sqlCmd As New SqlCommand(Statement, dbconex)
            sqlCmd.Parameters.AddWithValue("@MonthYear", CStr(Year(Today)) & CStr(Month(Today)))
            Dim reader As SqlDataReader = sqlCmd.ExecuteReader
            If reader.HasRows = True Then
                reader.Close()
                frmReporte.ShowDialog()
            Else
                MsgBox("Primero debe crear el presupuesto del mes", MsgBoxStyle.Exclamation, "No existe Presupuesto")
            End If
            dbconex.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub lblAdmin_Click(sender As Object, e As EventArgs) Handles lblAdmin.Click

        frmPassword.ShowDialog()
    End Sub

    Private Sub timeGoogle_Tick(sender As Object, e As EventArgs) Handles timeGoogle.Tick
        Try
            ' The download runs on its own thread so the window stays responsive.
            Dim thread_google As New System.Threading.Thread(AddressOf frmGoogleDrive.btndownload_Click)
            thread_google.Start()
            ' Turning the timer off means the download starts just once; if Start throws, the
            ' timer stays on and tries again on the next tick.
            timeGoogle.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OpenWebPage()
        Try
            ' This runs on its own thread, so the address is read on the window's thread.
            Dim target As String = CStr(Me.Invoke(Function() TextBox1.Text)).Trim()
            Dim webUri As Uri = Nothing
            If Not (Uri.TryCreate(target, UriKind.Absolute, webUri) AndAlso IsWebUri(webUri)) Then
                If Not (Uri.TryCreate("http://" & target, UriKind.Absolute, webUri) AndAlso IsWebUri(webUri)) Then
                    ' Anything that still doesn't parse is dropped without a message.
                    Exit Sub
                End If
            End If
            Process.Start(webUri.AbsoluteUri)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Accepts only http and https addresses with a non-empty host, so nothing else found in
    ''' TextBox1 is passed to Process.Start.
    ''' </summary>
    Private Function IsWebUri(ByVal webUri As Uri) As Boolean
        Return (webUri.Scheme = Uri.UriSchemeHttp OrElse webUri.Scheme = Uri.UriSchemeHttps) AndAlso Not String.IsNullOrEmpty(webUri.Host)
    End Function

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Try
            ' The page opens on a worker thread, which is why OpenWebPage reads the address
            ' through Invoke.
            Dim thread_Openweb As New System.Threading.Thread(AddressOf OpenWebPage)
            thread_Openweb.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub
End Class
