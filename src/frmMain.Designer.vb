<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblAdmin = New System.Windows.Forms.Label()
        Me.lblReportes = New System.Windows.Forms.Label()
        Me.picReportes = New System.Windows.Forms.PictureBox()
        Me.lblGastos = New System.Windows.Forms.Label()
        Me.picGastos = New System.Windows.Forms.PictureBox()
        Me.lblCerrarAplicacion = New System.Windows.Forms.Label()
        Me.lblCrearPresupuesto = New System.Windows.Forms.Label()
        Me.picExit = New System.Windows.Forms.PictureBox()
        Me.picPresupuesto = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.timeImages = New System.Windows.Forms.Timer(Me.components)
        Me.timeGoogle = New System.Windows.Forms.Timer(Me.components)
        Me.pnlMain.SuspendLayout()
        CType(Me.picReportes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGastos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPresupuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.AutoSize = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMain.Controls.Add(Me.lblAdmin)
        Me.pnlMain.Controls.Add(Me.lblReportes)
        Me.pnlMain.Controls.Add(Me.picReportes)
        Me.pnlMain.Controls.Add(Me.lblGastos)
        Me.pnlMain.Controls.Add(Me.picGastos)
        Me.pnlMain.Controls.Add(Me.lblCerrarAplicacion)
        Me.pnlMain.Controls.Add(Me.lblCrearPresupuesto)
        Me.pnlMain.Controls.Add(Me.picExit)
        Me.pnlMain.Controls.Add(Me.picPresupuesto)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(210, 1455)
        Me.pnlMain.TabIndex = 1
        '
        'lblAdmin
        '
        Me.lblAdmin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAdmin.AutoSize = True
        Me.lblAdmin.BackColor = System.Drawing.Color.Transparent
        Me.lblAdmin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAdmin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.lblAdmin.Location = New System.Drawing.Point(46, 1397)
        Me.lblAdmin.Name = "lblAdmin"
        Me.lblAdmin.Size = New System.Drawing.Size(113, 20)
        Me.lblAdmin.TabIndex = 3
        Me.lblAdmin.Text = "Administracion"
        '
        'lblReportes
        '
        Me.lblReportes.AutoSize = True
        Me.lblReportes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReportes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportes.ForeColor = System.Drawing.Color.White
        Me.lblReportes.Location = New System.Drawing.Point(35, 608)
        Me.lblReportes.Name = "lblReportes"
        Me.lblReportes.Size = New System.Drawing.Size(138, 25)
        Me.lblReportes.TabIndex = 7
        Me.lblReportes.Text = "Ver Reportes"
        Me.ToolTip1.SetToolTip(Me.lblReportes, "Oprima para ver los reportes")
        '
        'picReportes
        '
        Me.picReportes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picReportes.Image = CType(resources.GetObject("picReportes.Image"), System.Drawing.Image)
        Me.picReportes.Location = New System.Drawing.Point(35, 468)
        Me.picReportes.Name = "picReportes"
        Me.picReportes.Size = New System.Drawing.Size(143, 133)
        Me.picReportes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picReportes.TabIndex = 6
        Me.picReportes.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picReportes, "Oprima para ver los reportes")
        '
        'lblGastos
        '
        Me.lblGastos.AutoSize = True
        Me.lblGastos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGastos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGastos.ForeColor = System.Drawing.Color.White
        Me.lblGastos.Location = New System.Drawing.Point(20, 403)
        Me.lblGastos.Name = "lblGastos"
        Me.lblGastos.Size = New System.Drawing.Size(172, 25)
        Me.lblGastos.TabIndex = 5
        Me.lblGastos.Text = "Registrar Gastos"
        Me.ToolTip1.SetToolTip(Me.lblGastos, "Oprima para Registrar gastos")
        '
        'picGastos
        '
        Me.picGastos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGastos.Image = CType(resources.GetObject("picGastos.Image"), System.Drawing.Image)
        Me.picGastos.Location = New System.Drawing.Point(35, 263)
        Me.picGastos.Name = "picGastos"
        Me.picGastos.Size = New System.Drawing.Size(143, 133)
        Me.picGastos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picGastos.TabIndex = 4
        Me.picGastos.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picGastos, "Oprima para registrar gastos")
        '
        'lblCerrarAplicacion
        '
        Me.lblCerrarAplicacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCerrarAplicacion.AutoSize = True
        Me.lblCerrarAplicacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCerrarAplicacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCerrarAplicacion.ForeColor = System.Drawing.Color.White
        Me.lblCerrarAplicacion.Location = New System.Drawing.Point(17, 1344)
        Me.lblCerrarAplicacion.Name = "lblCerrarAplicacion"
        Me.lblCerrarAplicacion.Size = New System.Drawing.Size(179, 25)
        Me.lblCerrarAplicacion.TabIndex = 3
        Me.lblCerrarAplicacion.Text = "Cerrar Aplicacion"
        Me.ToolTip1.SetToolTip(Me.lblCerrarAplicacion, "Oprima para terminar y cerrar la aplicacion")
        '
        'lblCrearPresupuesto
        '
        Me.lblCrearPresupuesto.AutoSize = True
        Me.lblCrearPresupuesto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCrearPresupuesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrearPresupuesto.ForeColor = System.Drawing.Color.White
        Me.lblCrearPresupuesto.Location = New System.Drawing.Point(10, 210)
        Me.lblCrearPresupuesto.Name = "lblCrearPresupuesto"
        Me.lblCrearPresupuesto.Size = New System.Drawing.Size(193, 25)
        Me.lblCrearPresupuesto.TabIndex = 2
        Me.lblCrearPresupuesto.Text = "Crear Presupuesto"
        Me.ToolTip1.SetToolTip(Me.lblCrearPresupuesto, "Oprima para trabajar con el presupuesto")
        '
        'picExit
        '
        Me.picExit.AccessibleDescription = "Sa"
        Me.picExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picExit.Image = CType(resources.GetObject("picExit.Image"), System.Drawing.Image)
        Me.picExit.Location = New System.Drawing.Point(35, 1197)
        Me.picExit.Name = "picExit"
        Me.picExit.Size = New System.Drawing.Size(143, 133)
        Me.picExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picExit.TabIndex = 1
        Me.picExit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picExit, "Oprima para terminar y cerrar la aplicacion")
        '
        'picPresupuesto
        '
        Me.picPresupuesto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPresupuesto.Image = CType(resources.GetObject("picPresupuesto.Image"), System.Drawing.Image)
        Me.picPresupuesto.Location = New System.Drawing.Point(35, 70)
        Me.picPresupuesto.Name = "picPresupuesto"
        Me.picPresupuesto.Size = New System.Drawing.Size(143, 133)
        Me.picPresupuesto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPresupuesto.TabIndex = 0
        Me.picPresupuesto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picPresupuesto, "Oprima para trabajar con el presupuesto")
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.Yellow
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.OwnerDraw = True
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Wellaro (Ayuda)"
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(19, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(143, 133)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Oprima para trabajar con el presupuesto")
        Me.PictureBox2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(210, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1626, 1455)
        Me.Panel1.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(19, 1319)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(1527, 62)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 20
        Me.ListBox1.Location = New System.Drawing.Point(19, 1399)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(1527, 44)
        Me.ListBox1.TabIndex = 10
        Me.ListBox1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1626, 1455)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Oprimir para visitar nuestos auspiciadores")
        '
        'timeImages
        '
        Me.timeImages.Enabled = True
        Me.timeImages.Interval = 3000
        '
        'timeGoogle
        '
        Me.timeGoogle.Enabled = True
        Me.timeGoogle.Interval = 3000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1836, 1455)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Presupuesto"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.picReportes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGastos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPresupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlMain As Panel
    Friend WithEvents picPresupuesto As PictureBox
    Friend WithEvents picExit As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents timeImages As Timer
    Friend WithEvents lblCrearPresupuesto As Label
    Friend WithEvents lblCerrarAplicacion As Label
    Friend WithEvents lblGastos As Label
    Friend WithEvents picGastos As PictureBox
    Friend WithEvents lblReportes As Label
    Friend WithEvents picReportes As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblAdmin As Label
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents timeGoogle As Timer
    Friend WithEvents TextBox1 As TextBox
End Class
