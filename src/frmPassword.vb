Imports System.Configuration

''' <summary>
''' Unlocks frmGoogleDrive when the typed text matches the AdminPassword app setting; any other
''' entry, empty text included, gets an error message and focus returns to the box.
''' </summary>
Public Class frmPassword

    Private Sub btnEntrar_Click(sender As Object, e As EventArgs) Handles btnEntrar.Click
        ' La contraseña del administrador se lee de la configuracion (App.config, AdminPassword).
        If txtPassword.Text <> "" And txtPassword.Text = ConfigurationManager.AppSettings("AdminPassword") Then
            txtPassword.Text = ""
            Me.Hide()
            ' ShowDialog blocks, so this form closes only after that dialog ends.
            frmGoogleDrive.ShowDialog()
            Me.Close()
            Me.Dispose()
        Else
            MsgBox("La contraseña no es correcta", MsgBoxStyle.Critical, "Error: Acceso Denegado")
            txtPassword.Select()
        End If
    End Sub

End Class
