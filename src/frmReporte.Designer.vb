<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporte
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReporte))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.PresupuestoDataSet12BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VGastosTotalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.picReportes = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblGastosDe = New System.Windows.Forms.Label()
        Me.cbMes = New System.Windows.Forms.ComboBox()
        Me.lblMesDeGastos = New System.Windows.Forms.Label()
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.picExit = New System.Windows.Forms.PictureBox()
        Me.pnlMiddle = New System.Windows.Forms.Panel()
        Me.lblGasto = New System.Windows.Forms.Label()
        Me.lblPresupuesto = New System.Windows.Forms.Label()
        Me.lblIngreso = New System.Windows.Forms.Label()
        Me.progBar_Gasto = New System.Windows.Forms.ProgressBar()
        Me.progBar_Presupuesto = New System.Windows.Forms.ProgressBar()
        Me.progBar_Ingreso = New System.Windows.Forms.ProgressBar()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PresupuestoDataSet12BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGastosTotalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.picReportes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMiddle.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PresupuestoDataSet12BindingSource
        '
        '
        'VGastosTotalesBindingSource
        '
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.picReportes)
        Me.pnlTop.Controls.Add(Me.Label1)
        Me.pnlTop.Controls.Add(Me.lblGastosDe)
        Me.pnlTop.Controls.Add(Me.cbMes)
        Me.pnlTop.Controls.Add(Me.lblMesDeGastos)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1802, 229)
        Me.pnlTop.TabIndex = 1
        '
        'picReportes
        '
        Me.picReportes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picReportes.Image = CType(resources.GetObject("picReportes.Image"), System.Drawing.Image)
        Me.picReportes.Location = New System.Drawing.Point(40, 12)
        Me.picReportes.Name = "picReportes"
        Me.picReportes.Size = New System.Drawing.Size(143, 133)
        Me.picReportes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picReportes.TabIndex = 20
        Me.picReportes.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picReportes, "Forma para ver reportes")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(17, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 59)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Reportes"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGastosDe
        '
        Me.lblGastosDe.Font = New System.Drawing.Font("MV Boli", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGastosDe.ForeColor = System.Drawing.Color.White
        Me.lblGastosDe.Location = New System.Drawing.Point(52, 19)
        Me.lblGastosDe.Name = "lblGastosDe"
        Me.lblGastosDe.Size = New System.Drawing.Size(1698, 58)
        Me.lblGastosDe.TabIndex = 19
        Me.lblGastosDe.Text = "Gastos de Septiembre"
        Me.lblGastosDe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbMes
        '
        Me.cbMes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMes.FormattingEnabled = True
        Me.cbMes.Location = New System.Drawing.Point(904, 91)
        Me.cbMes.Name = "cbMes"
        Me.cbMes.Size = New System.Drawing.Size(219, 37)
        Me.cbMes.TabIndex = 18
        '
        'lblMesDeGastos
        '
        Me.lblMesDeGastos.AutoSize = True
        Me.lblMesDeGastos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMesDeGastos.ForeColor = System.Drawing.Color.Yellow
        Me.lblMesDeGastos.Location = New System.Drawing.Point(699, 97)
        Me.lblMesDeGastos.Name = "lblMesDeGastos"
        Me.lblMesDeGastos.Size = New System.Drawing.Size(180, 25)
        Me.lblMesDeGastos.TabIndex = 17
        Me.lblMesDeGastos.Text = "Ver Gastos Previos"
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.picLogo)
        Me.pnlBottom.Controls.Add(Me.picExit)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 1073)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1802, 205)
        Me.pnlBottom.TabIndex = 2
        '
        'picLogo
        '
        Me.picLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLogo.Image = My.Resources.Resources.Logo
        Me.picLogo.Location = New System.Drawing.Point(28, 22)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(460, 149)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLogo.TabIndex = 13
        Me.picLogo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picLogo, "www.presupuesto-app.example")
        '
        'picExit
        '
        Me.picExit.AccessibleDescription = "Sa"
        Me.picExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picExit.Image = My.Resources.Resources._exit
        Me.picExit.Location = New System.Drawing.Point(1623, 70)
        Me.picExit.Name = "picExit"
        Me.picExit.Size = New System.Drawing.Size(137, 118)
        Me.picExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picExit.TabIndex = 15
        Me.picExit.TabStop = False
        '
        'pnlMiddle
        '
        Me.pnlMiddle.BackColor = System.Drawing.Color.White
        Me.pnlMiddle.Controls.Add(Me.lblGasto)
        Me.pnlMiddle.Controls.Add(Me.lblPresupuesto)
        Me.pnlMiddle.Controls.Add(Me.lblIngreso)
        Me.pnlMiddle.Controls.Add(Me.progBar_Gasto)
        Me.pnlMiddle.Controls.Add(Me.progBar_Presupuesto)
        Me.pnlMiddle.Controls.Add(Me.progBar_Ingreso)
        Me.pnlMiddle.Controls.Add(Me.Chart1)
        Me.pnlMiddle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMiddle.Location = New System.Drawing.Point(0, 229)
        Me.pnlMiddle.Name = "pnlMiddle"
        Me.pnlMiddle.Size = New System.Drawing.Size(1802, 844)
        Me.pnlMiddle.TabIndex = 3
        '
        'lblGasto
        '
        Me.lblGasto.AutoSize = True
        Me.lblGasto.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGasto.Location = New System.Drawing.Point(1225, 568)
        Me.lblGasto.Name = "lblGasto"
        Me.lblGasto.Size = New System.Drawing.Size(208, 64)
        Me.lblGasto.TabIndex = 7
        Me.lblGasto.Text = "Gasto: "
        '
        'lblPresupuesto
        '
        Me.lblPresupuesto.AutoSize = True
        Me.lblPresupuesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresupuesto.Location = New System.Drawing.Point(1225, 303)
        Me.lblPresupuesto.Name = "lblPresupuesto"
        Me.lblPresupuesto.Size = New System.Drawing.Size(372, 64)
        Me.lblPresupuesto.TabIndex = 6
        Me.lblPresupuesto.Text = "Presupuesto: "
        '
        'lblIngreso
        '
        Me.lblIngreso.AutoSize = True
        Me.lblIngreso.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIngreso.Location = New System.Drawing.Point(1235, 42)
        Me.lblIngreso.Name = "lblIngreso"
        Me.lblIngreso.Size = New System.Drawing.Size(260, 64)
        Me.lblIngreso.TabIndex = 5
        Me.lblIngreso.Text = "Ingreso : "
        '
        'progBar_Gasto
        '
        Me.progBar_Gasto.Location = New System.Drawing.Point(1236, 635)
        Me.progBar_Gasto.Name = "progBar_Gasto"
        Me.progBar_Gasto.Size = New System.Drawing.Size(435, 57)
        Me.progBar_Gasto.TabIndex = 4
        '
        'progBar_Presupuesto
        '
        Me.progBar_Presupuesto.Location = New System.Drawing.Point(1236, 370)
        Me.progBar_Presupuesto.Name = "progBar_Presupuesto"
        Me.progBar_Presupuesto.Size = New System.Drawing.Size(435, 57)
        Me.progBar_Presupuesto.TabIndex = 3
        '
        'progBar_Ingreso
        '
        Me.progBar_Ingreso.Location = New System.Drawing.Point(1236, 109)
        Me.progBar_Ingreso.Name = "progBar_Ingreso"
        Me.progBar_Ingreso.Size = New System.Drawing.Size(435, 57)
        Me.progBar_Ingreso.TabIndex = 2
        Me.progBar_Ingreso.Value = 100
        '
        'Chart1
        '
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.BorderColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.DataSource = Me.VGastosTotalesBindingSource
        Legend1.AutoFitMinFontSize = 16
        Legend1.BackColor = System.Drawing.Color.White
        Legend1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(12, 17)
        Me.Chart1.Name = "Chart1"
        Series1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        Series1.BorderWidth = 0
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.IsValueShownAsLabel = True
        Series1.Label = "#PERCENT{P0}"
        Series1.LabelToolTip = "#VALX"
        Series1.Legend = "Legend1"
        Series1.Name = "Gastos"
        Series1.ShadowColor = System.Drawing.Color.Transparent
        Series1.SmartLabelStyle.AllowOutsidePlotArea = System.Windows.Forms.DataVisualization.Charting.LabelOutsidePlotAreaStyle.Yes
        Series1.SmartLabelStyle.IsOverlappedHidden = False
        Series1.XValueMember = "Categoria"
        Series1.YValueMembers = "TotalGasto"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(1173, 873)
        Me.Chart1.TabIndex = 1
        Me.Chart1.Text = "chartPieGastos"
        Title1.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "titleGastos"
        Title1.Text = "Gastos"
        Me.Chart1.Titles.Add(Title1)
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "Presupuesto Personal (Ayuda)"
        '
        'frmReporte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1802, 1278)
        Me.Controls.Add(Me.pnlMiddle)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmReporte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PresupuestoDataSet12BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGastosTotalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.picReportes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddle.ResumeLayout(False)
        Me.pnlMiddle.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PresupuestoDataSet12BindingSource As BindingSource
    Friend WithEvents VGastosTotalesBindingSource As BindingSource
    Friend WithEvents pnlTop As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents pnlBottom As Panel
    Friend WithEvents pnlMiddle As Panel
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents picExit As PictureBox
    Friend WithEvents lblGasto As Label
    Friend WithEvents lblPresupuesto As Label
    Friend WithEvents lblIngreso As Label
    Friend WithEvents progBar_Gasto As ProgressBar
    Friend WithEvents progBar_Presupuesto As ProgressBar
    Friend WithEvents progBar_Ingreso As ProgressBar
    Friend WithEvents picLogo As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lblGastosDe As Label
    Friend WithEvents cbMes As ComboBox
    Friend WithEvents lblMesDeGastos As Label
    Friend WithEvents picReportes As PictureBox
End Class
