<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGoogleDrive
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnGoogle = New System.Windows.Forms.Button()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.filePath = New System.Windows.Forms.Label()
        Me.btndownload = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnGoogle
        '
        Me.btnGoogle.Location = New System.Drawing.Point(177, 165)
        Me.btnGoogle.Name = "btnGoogle"
        Me.btnGoogle.Size = New System.Drawing.Size(454, 112)
        Me.btnGoogle.TabIndex = 0
        Me.btnGoogle.Text = "Upload Google Drive"
        Me.btnGoogle.UseVisualStyleBackColor = True
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(177, 11)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(454, 112)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Buscar Archivo"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'filePath
        '
        Me.filePath.AutoSize = True
        Me.filePath.Location = New System.Drawing.Point(12, 134)
        Me.filePath.Name = "filePath"
        Me.filePath.Size = New System.Drawing.Size(61, 20)
        Me.filePath.TabIndex = 2
        Me.filePath.Text = "filepath"
        '
        'btndownload
        '
        Me.btndownload.Location = New System.Drawing.Point(177, 302)
        Me.btndownload.Name = "btndownload"
        Me.btndownload.Size = New System.Drawing.Size(454, 118)
        Me.btndownload.TabIndex = 3
        Me.btndownload.Text = "Download Google Drive"
        Me.btndownload.UseVisualStyleBackColor = True
        '
        'frmGoogleDrive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(811, 449)
        Me.Controls.Add(Me.btndownload)
        Me.Controls.Add(Me.filePath)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.btnGoogle)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGoogleDrive"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmGoogleDrive"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnGoogle As Button
    Friend WithEvents btnBrowse As Button
    Friend WithEvents filePath As Label
    Friend WithEvents btndownload As Button
End Class
