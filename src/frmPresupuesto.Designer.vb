<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPresupuesto
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.pnlPresupTop = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtRemanente = New System.Windows.Forms.TextBox()
        Me.lblRemanente = New System.Windows.Forms.Label()
        Me.txtPresupuestado = New System.Windows.Forms.TextBox()
        Me.lblPresupuestado = New System.Windows.Forms.Label()
        Me.picPointLeft2 = New System.Windows.Forms.PictureBox()
        Me.picActualizar = New System.Windows.Forms.PictureBox()
        Me.btnActualizar = New System.Windows.Forms.Button()
        Me.picPointLeft = New System.Windows.Forms.PictureBox()
        Me.txtIngreso = New System.Windows.Forms.TextBox()
        Me.lblIngreso = New System.Windows.Forms.Label()
        Me.pnlPresup = New System.Windows.Forms.Panel()
        Me.gbPersonal = New System.Windows.Forms.GroupBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.txtPersonalTotal = New System.Windows.Forms.TextBox()
        Me.lblPersonalTotal = New System.Windows.Forms.Label()
        Me.txtPersonalOtro = New System.Windows.Forms.TextBox()
        Me.lblPersonalOtro = New System.Windows.Forms.Label()
        Me.txtPersonalMascota = New System.Windows.Forms.TextBox()
        Me.lblPersonaMacota = New System.Windows.Forms.Label()
        Me.txtPersonalMisc = New System.Windows.Forms.TextBox()
        Me.lblPeronalMisc = New System.Windows.Forms.Label()
        Me.txtPersonalViaje = New System.Windows.Forms.TextBox()
        Me.lblPeronalViaje = New System.Windows.Forms.Label()
        Me.txtPersonalRegalo = New System.Windows.Forms.TextBox()
        Me.lblPersonalRegalo = New System.Windows.Forms.Label()
        Me.txtPersonalPension = New System.Windows.Forms.TextBox()
        Me.lblPersonalPension = New System.Windows.Forms.Label()
        Me.gbEducacion = New System.Windows.Forms.GroupBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.txtEducacionTotal = New System.Windows.Forms.TextBox()
        Me.lblEducacionTotal = New System.Windows.Forms.Label()
        Me.txtEducacionOtro = New System.Windows.Forms.TextBox()
        Me.lblEducacionOtro = New System.Windows.Forms.Label()
        Me.txtEducacionViaje = New System.Windows.Forms.TextBox()
        Me.lblEducacionViaje = New System.Windows.Forms.Label()
        Me.txtEducacionCuido = New System.Windows.Forms.TextBox()
        Me.lblEducacionCuido = New System.Windows.Forms.Label()
        Me.txtEducacionLibro = New System.Windows.Forms.TextBox()
        Me.lblEducacionLibro = New System.Windows.Forms.Label()
        Me.txtEducacionMerienda = New System.Windows.Forms.TextBox()
        Me.lblEducacionMerienda = New System.Windows.Forms.Label()
        Me.txtEducacionMatricula = New System.Windows.Forms.TextBox()
        Me.lblEducacionMatricula = New System.Windows.Forms.Label()
        Me.gbTarjetaDeuda = New System.Windows.Forms.GroupBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.txtTarjetaTotal = New System.Windows.Forms.TextBox()
        Me.lblTarjetaTotal = New System.Windows.Forms.Label()
        Me.txtTarjetaOtro = New System.Windows.Forms.TextBox()
        Me.lblTarjetaOtro = New System.Windows.Forms.Label()
        Me.txtTarjetaPrestamo2 = New System.Windows.Forms.TextBox()
        Me.lblTarjetaPrestamo2 = New System.Windows.Forms.Label()
        Me.txtTarjetaPrestamo1 = New System.Windows.Forms.TextBox()
        Me.lblTarjetaPrestamo1 = New System.Windows.Forms.Label()
        Me.txtTarjetaTarjeta3 = New System.Windows.Forms.TextBox()
        Me.lblTarjetaTarjeta3 = New System.Windows.Forms.Label()
        Me.txtTarjetaTarjeta2 = New System.Windows.Forms.TextBox()
        Me.lblTarjetaTarjeta2 = New System.Windows.Forms.Label()
        Me.txtTarjetaTarjeta1 = New System.Windows.Forms.TextBox()
        Me.lblTarjetaTarjeta1 = New System.Windows.Forms.Label()
        Me.gbSeguro = New System.Windows.Forms.GroupBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.txtSeguroTotal = New System.Windows.Forms.TextBox()
        Me.lblSeguroTotal = New System.Windows.Forms.Label()
        Me.txtSeguroOtro = New System.Windows.Forms.TextBox()
        Me.lblSeguroOtro = New System.Windows.Forms.Label()
        Me.txtSeguroCancer = New System.Windows.Forms.TextBox()
        Me.lblSeguroCancer = New System.Windows.Forms.Label()
        Me.txtSeguroAuto = New System.Windows.Forms.TextBox()
        Me.lblSeguroAuto = New System.Windows.Forms.Label()
        Me.txtSeguroHogar = New System.Windows.Forms.TextBox()
        Me.lblSeguroHogar = New System.Windows.Forms.Label()
        Me.txtSeguroSalud = New System.Windows.Forms.TextBox()
        Me.lblSeguroSalud = New System.Windows.Forms.Label()
        Me.txtSeguroVida = New System.Windows.Forms.TextBox()
        Me.lblSeguroVida = New System.Windows.Forms.Label()
        Me.gbMedico = New System.Windows.Forms.GroupBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txtSaludTotal = New System.Windows.Forms.TextBox()
        Me.lblSaludTotal = New System.Windows.Forms.Label()
        Me.txtSaludOtro = New System.Windows.Forms.TextBox()
        Me.lblSaludOtro = New System.Windows.Forms.Label()
        Me.txtSaludMedicina = New System.Windows.Forms.TextBox()
        Me.lblSaludVitamina = New System.Windows.Forms.Label()
        Me.txtSaludGimnasio = New System.Windows.Forms.TextBox()
        Me.lblSaludGimnasio = New System.Windows.Forms.Label()
        Me.txtSaludLaboratorio = New System.Windows.Forms.TextBox()
        Me.lblSaludLaboratorio = New System.Windows.Forms.Label()
        Me.txtSaludDoctor = New System.Windows.Forms.TextBox()
        Me.lblSaludDoctor = New System.Windows.Forms.Label()
        Me.txtSaludMedicamento = New System.Windows.Forms.TextBox()
        Me.lblSaludMedicamento = New System.Windows.Forms.Label()
        Me.gbRopa = New System.Windows.Forms.GroupBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtRopaTotal = New System.Windows.Forms.TextBox()
        Me.lblRopaTotal = New System.Windows.Forms.Label()
        Me.txtRopaOtros = New System.Windows.Forms.TextBox()
        Me.lblRopaOtros = New System.Windows.Forms.Label()
        Me.txtRopaEscuela = New System.Windows.Forms.TextBox()
        Me.lblRopaEscuela = New System.Windows.Forms.Label()
        Me.txtRopaTrabajo = New System.Windows.Forms.TextBox()
        Me.lblRopaTrabajo = New System.Windows.Forms.Label()
        Me.txtRopaHijos = New System.Windows.Forms.TextBox()
        Me.lblRopaHijos = New System.Windows.Forms.Label()
        Me.txtRopaInternet = New System.Windows.Forms.TextBox()
        Me.lblRopaInternet = New System.Windows.Forms.Label()
        Me.TxtRopaTienda = New System.Windows.Forms.TextBox()
        Me.lblRopaTienda = New System.Windows.Forms.Label()
        Me.gbTransportacion = New System.Windows.Forms.GroupBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtTransportTotal = New System.Windows.Forms.TextBox()
        Me.lblTransportTotal = New System.Windows.Forms.Label()
        Me.txtTransportOtro = New System.Windows.Forms.TextBox()
        Me.lblTransportOtro = New System.Windows.Forms.Label()
        Me.txtTransportTaxi = New System.Windows.Forms.TextBox()
        Me.lblTransportTaxi = New System.Windows.Forms.Label()
        Me.txtTraportLavado = New System.Windows.Forms.TextBox()
        Me.lblTransportLavado = New System.Windows.Forms.Label()
        Me.txtTransportPeaje = New System.Windows.Forms.TextBox()
        Me.lblTransportPeaje = New System.Windows.Forms.Label()
        Me.txtTransportMant = New System.Windows.Forms.TextBox()
        Me.lblTransportMant = New System.Windows.Forms.Label()
        Me.txtTransportGasolina = New System.Windows.Forms.TextBox()
        Me.lblTransportGasolina = New System.Windows.Forms.Label()
        Me.gbUtilidades = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txtUtilidadTotal = New System.Windows.Forms.TextBox()
        Me.lblUtilidadTotal = New System.Windows.Forms.Label()
        Me.txtUtilidadOtros = New System.Windows.Forms.TextBox()
        Me.lblUtilidadOtros = New System.Windows.Forms.Label()
        Me.txtUtilidadWifi = New System.Windows.Forms.TextBox()
        Me.lblUtilidadWifi = New System.Windows.Forms.Label()
        Me.txtUtilidadCelular = New System.Windows.Forms.TextBox()
        Me.lblUtilidadCelular = New System.Windows.Forms.Label()
        Me.txtUtilidadAgua = New System.Windows.Forms.TextBox()
        Me.lblUtilidadAgua = New System.Windows.Forms.Label()
        Me.txtUtilidadGas = New System.Windows.Forms.TextBox()
        Me.lblUtilidadGas = New System.Windows.Forms.Label()
        Me.txtUtilidadElectricidad = New System.Windows.Forms.TextBox()
        Me.lblUtilidadElectricidad = New System.Windows.Forms.Label()
        Me.gbComida = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtComidaTotal = New System.Windows.Forms.TextBox()
        Me.lblComidaTotal = New System.Windows.Forms.Label()
        Me.txtComidaOtro = New System.Windows.Forms.TextBox()
        Me.lblComidaOtro = New System.Windows.Forms.Label()
        Me.txtComidaSalida = New System.Windows.Forms.TextBox()
        Me.lblComidaSalida = New System.Windows.Forms.Label()
        Me.txtComidaEscuela = New System.Windows.Forms.TextBox()
        Me.lblComidaEscuela = New System.Windows.Forms.Label()
        Me.txtComidaAlmuerzo = New System.Windows.Forms.TextBox()
        Me.lblComidaAlmuerzo = New System.Windows.Forms.Label()
        Me.txtComidaRestaurante = New System.Windows.Forms.TextBox()
        Me.lblComidaRestaurante = New System.Windows.Forms.Label()
        Me.txtComidaMercado = New System.Windows.Forms.TextBox()
        Me.lblComidaMercado = New System.Windows.Forms.Label()
        Me.gbCasa = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtCasaTotal = New System.Windows.Forms.TextBox()
        Me.lblCasaTotal = New System.Windows.Forms.Label()
        Me.txtCasaOtro = New System.Windows.Forms.TextBox()
        Me.lblCasaOtro = New System.Windows.Forms.Label()
        Me.txtCasaMuebleria = New System.Windows.Forms.TextBox()
        Me.lblCasaMuebleria = New System.Windows.Forms.Label()
        Me.txtCasaMantenimiento = New System.Windows.Forms.TextBox()
        Me.lblCasaMantenimiento = New System.Windows.Forms.Label()
        Me.txtCasaAlquiler = New System.Windows.Forms.TextBox()
        Me.lblCasaAlquiler = New System.Windows.Forms.Label()
        Me.txtCasaHipoteca2 = New System.Windows.Forms.TextBox()
        Me.lblCasaHipoteca2 = New System.Windows.Forms.Label()
        Me.txtCasaHipoteca1 = New System.Windows.Forms.TextBox()
        Me.lblCasaHipoteca1 = New System.Windows.Forms.Label()
        Me.gbAhorro = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtAhorroTotal = New System.Windows.Forms.TextBox()
        Me.lblAhorroTotal = New System.Windows.Forms.Label()
        Me.txtAhorroOtro = New System.Windows.Forms.TextBox()
        Me.lblAhorroOtro = New System.Windows.Forms.Label()
        Me.txtAhorroArregloCasa = New System.Windows.Forms.TextBox()
        Me.lblAhorroArregloCasa = New System.Windows.Forms.Label()
        Me.txtAhorroAuto = New System.Windows.Forms.TextBox()
        Me.lblAhorroAuto = New System.Windows.Forms.Label()
        Me.txtAhorroCelebracion = New System.Windows.Forms.TextBox()
        Me.lblAhorroCelebracion = New System.Windows.Forms.Label()
        Me.txtAhorroFondoEmergencia = New System.Windows.Forms.TextBox()
        Me.lblAhorroFondoEmergencia = New System.Windows.Forms.Label()
        Me.gbCaridad = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtCaridadTotal = New System.Windows.Forms.TextBox()
        Me.lblCaridadTotal = New System.Windows.Forms.Label()
        Me.txtCaridadOtros = New System.Windows.Forms.TextBox()
        Me.lblCaridadOtros = New System.Windows.Forms.Label()
        Me.txtCaridadDiesmo = New System.Windows.Forms.TextBox()
        Me.lblCaridadDiesmo = New System.Windows.Forms.Label()
        Me.txtCaridadCaridad = New System.Windows.Forms.TextBox()
        Me.lblCaridadCaridad = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.pnlPresupBottom = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.picExit = New System.Windows.Forms.PictureBox()
        Me.picSave = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlPresupTop.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.picPointLeft2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picActualizar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPointLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPresup.SuspendLayout()
        Me.gbPersonal.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.gbEducacion.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.gbTarjetaDeuda.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.gbSeguro.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.gbMedico.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.gbRopa.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.gbTransportacion.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.gbUtilidades.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.gbComida.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.gbCasa.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.gbAhorro.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.gbCaridad.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPresupBottom.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlPresupTop
        '
        Me.pnlPresupTop.Controls.Add(Me.Panel4)
        Me.pnlPresupTop.Controls.Add(Me.picPointLeft2)
        Me.pnlPresupTop.Controls.Add(Me.picActualizar)
        Me.pnlPresupTop.Controls.Add(Me.btnActualizar)
        Me.pnlPresupTop.Controls.Add(Me.picPointLeft)
        Me.pnlPresupTop.Controls.Add(Me.txtIngreso)
        Me.pnlPresupTop.Controls.Add(Me.lblIngreso)
        Me.pnlPresupTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPresupTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlPresupTop.Name = "pnlPresupTop"
        Me.pnlPresupTop.Size = New System.Drawing.Size(1860, 90)
        Me.pnlPresupTop.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txtRemanente)
        Me.Panel4.Controls.Add(Me.lblRemanente)
        Me.Panel4.Controls.Add(Me.txtPresupuestado)
        Me.Panel4.Controls.Add(Me.lblPresupuestado)
        Me.Panel4.Location = New System.Drawing.Point(900, 10)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(700, 70)
        Me.Panel4.TabIndex = 3
        '
        'txtRemanente
        '
        Me.txtRemanente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemanente.Location = New System.Drawing.Point(475, 20)
        Me.txtRemanente.Name = "txtRemanente"
        Me.txtRemanente.ReadOnly = True
        Me.txtRemanente.Size = New System.Drawing.Size(160, 26)
        Me.txtRemanente.TabIndex = 3
        Me.txtRemanente.TabStop = False
        Me.txtRemanente.Text = "0.00"
        '
        'lblRemanente
        '
        Me.lblRemanente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemanente.Location = New System.Drawing.Point(350, 23)
        Me.lblRemanente.Name = "lblRemanente"
        Me.lblRemanente.Size = New System.Drawing.Size(120, 24)
        Me.lblRemanente.TabIndex = 2
        Me.lblRemanente.Text = "Remanente"
        '
        'txtPresupuestado
        '
        Me.txtPresupuestado.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPresupuestado.Location = New System.Drawing.Point(155, 20)
        Me.txtPresupuestado.Name = "txtPresupuestado"
        Me.txtPresupuestado.ReadOnly = True
        Me.txtPresupuestado.Size = New System.Drawing.Size(160, 26)
        Me.txtPresupuestado.TabIndex = 1
        Me.txtPresupuestado.TabStop = False
        Me.txtPresupuestado.Text = "0.00"
        '
        'lblPresupuestado
        '
        Me.lblPresupuestado.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresupuestado.Location = New System.Drawing.Point(10, 23)
        Me.lblPresupuestado.Name = "lblPresupuestado"
        Me.lblPresupuestado.Size = New System.Drawing.Size(140, 24)
        Me.lblPresupuestado.TabIndex = 0
        Me.lblPresupuestado.Text = "Presupuestado"
        '
        'picPointLeft2
        '
        Me.picPointLeft2.BackColor = System.Drawing.Color.Orange
        Me.picPointLeft2.Location = New System.Drawing.Point(552, 33)
        Me.picPointLeft2.Name = "picPointLeft2"
        Me.picPointLeft2.Size = New System.Drawing.Size(24, 20)
        Me.picPointLeft2.TabIndex = 6
        Me.picPointLeft2.TabStop = False
        Me.picPointLeft2.Visible = False
        '
        'picActualizar
        '
        Me.picActualizar.BackColor = System.Drawing.Color.LightGray
        Me.picActualizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picActualizar.Location = New System.Drawing.Point(512, 27)
        Me.picActualizar.Name = "picActualizar"
        Me.picActualizar.Size = New System.Drawing.Size(32, 32)
        Me.picActualizar.TabIndex = 5
        Me.picActualizar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picActualizar, "Actualizar")
        '
        'btnActualizar
        '
        Me.btnActualizar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizar.Location = New System.Drawing.Point(385, 27)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(120, 32)
        Me.btnActualizar.TabIndex = 2
        Me.btnActualizar.Text = "Actualizar"
        Me.btnActualizar.UseVisualStyleBackColor = True
        '
        'picPointLeft
        '
        Me.picPointLeft.BackColor = System.Drawing.Color.Orange
        Me.picPointLeft.Location = New System.Drawing.Point(345, 33)
        Me.picPointLeft.Name = "picPointLeft"
        Me.picPointLeft.Size = New System.Drawing.Size(24, 20)
        Me.picPointLeft.TabIndex = 4
        Me.picPointLeft.TabStop = False
        '
        'txtIngreso
        '
        Me.txtIngreso.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIngreso.Location = New System.Drawing.Point(175, 30)
        Me.txtIngreso.Name = "txtIngreso"
        Me.txtIngreso.Size = New System.Drawing.Size(160, 26)
        Me.txtIngreso.TabIndex = 1
        Me.txtIngreso.Text = "0.00"
        '
        'lblIngreso
        '
        Me.lblIngreso.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIngreso.Location = New System.Drawing.Point(20, 33)
        Me.lblIngreso.Name = "lblIngreso"
        Me.lblIngreso.Size = New System.Drawing.Size(150, 24)
        Me.lblIngreso.TabIndex = 0
        Me.lblIngreso.Text = "Ingreso Mensual"
        '
        'pnlPresup
        '
        Me.pnlPresup.Controls.Add(Me.gbPersonal)
        Me.pnlPresup.Controls.Add(Me.gbEducacion)
        Me.pnlPresup.Controls.Add(Me.gbTarjetaDeuda)
        Me.pnlPresup.Controls.Add(Me.gbSeguro)
        Me.pnlPresup.Controls.Add(Me.gbMedico)
        Me.pnlPresup.Controls.Add(Me.gbRopa)
        Me.pnlPresup.Controls.Add(Me.gbTransportacion)
        Me.pnlPresup.Controls.Add(Me.gbUtilidades)
        Me.pnlPresup.Controls.Add(Me.gbComida)
        Me.pnlPresup.Controls.Add(Me.gbCasa)
        Me.pnlPresup.Controls.Add(Me.gbAhorro)
        Me.pnlPresup.Controls.Add(Me.gbCaridad)
        Me.pnlPresup.Controls.Add(Me.Chart1)
        Me.pnlPresup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPresup.Enabled = False
        Me.pnlPresup.Location = New System.Drawing.Point(0, 90)
        Me.pnlPresup.Name = "pnlPresup"
        Me.pnlPresup.Size = New System.Drawing.Size(1860, 820)
        Me.pnlPresup.TabIndex = 1
        Me.pnlPresup.Visible = False
        '
        'gbPersonal
        '
        Me.gbPersonal.Controls.Add(Me.Panel14)
        Me.gbPersonal.Controls.Add(Me.txtPersonalOtro)
        Me.gbPersonal.Controls.Add(Me.lblPersonalOtro)
        Me.gbPersonal.Controls.Add(Me.txtPersonalMascota)
        Me.gbPersonal.Controls.Add(Me.lblPersonaMacota)
        Me.gbPersonal.Controls.Add(Me.txtPersonalMisc)
        Me.gbPersonal.Controls.Add(Me.lblPeronalMisc)
        Me.gbPersonal.Controls.Add(Me.txtPersonalViaje)
        Me.gbPersonal.Controls.Add(Me.lblPeronalViaje)
        Me.gbPersonal.Controls.Add(Me.txtPersonalRegalo)
        Me.gbPersonal.Controls.Add(Me.lblPersonalRegalo)
        Me.gbPersonal.Controls.Add(Me.txtPersonalPension)
        Me.gbPersonal.Controls.Add(Me.lblPersonalPension)
        Me.gbPersonal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPersonal.Location = New System.Drawing.Point(940, 548)
        Me.gbPersonal.Name = "gbPersonal"
        Me.gbPersonal.Size = New System.Drawing.Size(300, 262)
        Me.gbPersonal.TabIndex = 11
        Me.gbPersonal.Text = "Personal"
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.txtPersonalTotal)
        Me.Panel14.Controls.Add(Me.lblPersonalTotal)
        Me.Panel14.Location = New System.Drawing.Point(8, 218)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(284, 36)
        Me.Panel14.TabIndex = 6
        '
        'txtPersonalTotal
        '
        Me.txtPersonalTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtPersonalTotal.Name = "txtPersonalTotal"
        Me.txtPersonalTotal.ReadOnly = True
        Me.txtPersonalTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtPersonalTotal.TabIndex = 0
        Me.txtPersonalTotal.TabStop = False
        Me.txtPersonalTotal.Text = "0"
        '
        'lblPersonalTotal
        '
        Me.lblPersonalTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblPersonalTotal.Name = "lblPersonalTotal"
        Me.lblPersonalTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblPersonalTotal.TabIndex = 1
        Me.lblPersonalTotal.Text = "Total"
        '
        'txtPersonalOtro
        '
        Me.txtPersonalOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPersonalOtro.Location = New System.Drawing.Point(155, 178)
        Me.txtPersonalOtro.Name = "txtPersonalOtro"
        Me.txtPersonalOtro.Size = New System.Drawing.Size(130, 22)
        Me.txtPersonalOtro.TabIndex = 5
        Me.txtPersonalOtro.Text = "0"
        '
        'lblPersonalOtro
        '
        Me.lblPersonalOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPersonalOtro.Location = New System.Drawing.Point(10, 181)
        Me.lblPersonalOtro.Name = "lblPersonalOtro"
        Me.lblPersonalOtro.Size = New System.Drawing.Size(140, 20)
        Me.lblPersonalOtro.TabIndex = 12
        Me.lblPersonalOtro.Text = "Otro"
        '
        'txtPersonalMascota
        '
        Me.txtPersonalMascota.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPersonalMascota.Location = New System.Drawing.Point(155, 148)
        Me.txtPersonalMascota.Name = "txtPersonalMascota"
        Me.txtPersonalMascota.Size = New System.Drawing.Size(130, 22)
        Me.txtPersonalMascota.TabIndex = 4
        Me.txtPersonalMascota.Text = "0"
        '
        'lblPersonaMacota
        '
        Me.lblPersonaMacota.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPersonaMacota.Location = New System.Drawing.Point(10, 151)
        Me.lblPersonaMacota.Name = "lblPersonaMacota"
        Me.lblPersonaMacota.Size = New System.Drawing.Size(140, 20)
        Me.lblPersonaMacota.TabIndex = 11
        Me.lblPersonaMacota.Text = "Mascota"
        '
        'txtPersonalMisc
        '
        Me.txtPersonalMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPersonalMisc.Location = New System.Drawing.Point(155, 118)
        Me.txtPersonalMisc.Name = "txtPersonalMisc"
        Me.txtPersonalMisc.Size = New System.Drawing.Size(130, 22)
        Me.txtPersonalMisc.TabIndex = 3
        Me.txtPersonalMisc.Text = "0"
        '
        'lblPeronalMisc
        '
        Me.lblPeronalMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeronalMisc.Location = New System.Drawing.Point(10, 121)
        Me.lblPeronalMisc.Name = "lblPeronalMisc"
        Me.lblPeronalMisc.Size = New System.Drawing.Size(140, 20)
        Me.lblPeronalMisc.TabIndex = 10
        Me.lblPeronalMisc.Text = "Miscelaneos"
        '
        'txtPersonalViaje
        '
        Me.txtPersonalViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPersonalViaje.Location = New System.Drawing.Point(155, 88)
        Me.txtPersonalViaje.Name = "txtPersonalViaje"
        Me.txtPersonalViaje.Size = New System.Drawing.Size(130, 22)
        Me.txtPersonalViaje.TabIndex = 2
        Me.txtPersonalViaje.Text = "0"
        '
        'lblPeronalViaje
        '
        Me.lblPeronalViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeronalViaje.Location = New System.Drawing.Point(10, 91)
        Me.lblPeronalViaje.Name = "lblPeronalViaje"
        Me.lblPeronalViaje.Size = New System.Drawing.Size(140, 20)
        Me.lblPeronalViaje.TabIndex = 9
        Me.lblPeronalViaje.Text = "Viajes"
        '
        'txtPersonalRegalo
        '
        Me.txtPersonalRegalo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPersonalRegalo.Location = New System.Drawing.Point(155, 58)
        Me.txtPersonalRegalo.Name = "txtPersonalRegalo"
        Me.txtPersonalRegalo.Size = New System.Drawing.Size(130, 22)
        Me.txtPersonalRegalo.TabIndex = 1
        Me.txtPersonalRegalo.Text = "0"
        '
        'lblPersonalRegalo
        '
        Me.lblPersonalRegalo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPersonalRegalo.Location = New System.Drawing.Point(10, 61)
        Me.lblPersonalRegalo.Name = "lblPersonalRegalo"
        Me.lblPersonalRegalo.Size = New System.Drawing.Size(140, 20)
        Me.lblPersonalRegalo.TabIndex = 8
        Me.lblPersonalRegalo.Text = "Regalos"
        '
        'txtPersonalPension
        '
        Me.txtPersonalPension.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPersonalPension.Location = New System.Drawing.Point(155, 28)
        Me.txtPersonalPension.Name = "txtPersonalPension"
        Me.txtPersonalPension.Size = New System.Drawing.Size(130, 22)
        Me.txtPersonalPension.TabIndex = 0
        Me.txtPersonalPension.Text = "0"
        '
        'lblPersonalPension
        '
        Me.lblPersonalPension.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPersonalPension.Location = New System.Drawing.Point(10, 31)
        Me.lblPersonalPension.Name = "lblPersonalPension"
        Me.lblPersonalPension.Size = New System.Drawing.Size(140, 20)
        Me.lblPersonalPension.TabIndex = 7
        Me.lblPersonalPension.Text = "Pension"
        '
        'gbEducacion
        '
        Me.gbEducacion.Controls.Add(Me.Panel13)
        Me.gbEducacion.Controls.Add(Me.txtEducacionOtro)
        Me.gbEducacion.Controls.Add(Me.lblEducacionOtro)
        Me.gbEducacion.Controls.Add(Me.txtEducacionViaje)
        Me.gbEducacion.Controls.Add(Me.lblEducacionViaje)
        Me.gbEducacion.Controls.Add(Me.txtEducacionCuido)
        Me.gbEducacion.Controls.Add(Me.lblEducacionCuido)
        Me.gbEducacion.Controls.Add(Me.txtEducacionLibro)
        Me.gbEducacion.Controls.Add(Me.lblEducacionLibro)
        Me.gbEducacion.Controls.Add(Me.txtEducacionMerienda)
        Me.gbEducacion.Controls.Add(Me.lblEducacionMerienda)
        Me.gbEducacion.Controls.Add(Me.txtEducacionMatricula)
        Me.gbEducacion.Controls.Add(Me.lblEducacionMatricula)
        Me.gbEducacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEducacion.Location = New System.Drawing.Point(630, 548)
        Me.gbEducacion.Name = "gbEducacion"
        Me.gbEducacion.Size = New System.Drawing.Size(300, 262)
        Me.gbEducacion.TabIndex = 10
        Me.gbEducacion.Text = "Educacion"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.txtEducacionTotal)
        Me.Panel13.Controls.Add(Me.lblEducacionTotal)
        Me.Panel13.Location = New System.Drawing.Point(8, 218)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(284, 36)
        Me.Panel13.TabIndex = 6
        '
        'txtEducacionTotal
        '
        Me.txtEducacionTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtEducacionTotal.Name = "txtEducacionTotal"
        Me.txtEducacionTotal.ReadOnly = True
        Me.txtEducacionTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtEducacionTotal.TabIndex = 0
        Me.txtEducacionTotal.TabStop = False
        Me.txtEducacionTotal.Text = "0"
        '
        'lblEducacionTotal
        '
        Me.lblEducacionTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblEducacionTotal.Name = "lblEducacionTotal"
        Me.lblEducacionTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblEducacionTotal.TabIndex = 1
        Me.lblEducacionTotal.Text = "Total"
        '
        'txtEducacionOtro
        '
        Me.txtEducacionOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEducacionOtro.Location = New System.Drawing.Point(155, 178)
        Me.txtEducacionOtro.Name = "txtEducacionOtro"
        Me.txtEducacionOtro.Size = New System.Drawing.Size(130, 22)
        Me.txtEducacionOtro.TabIndex = 5
        Me.txtEducacionOtro.Text = "0"
        '
        'lblEducacionOtro
        '
        Me.lblEducacionOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEducacionOtro.Location = New System.Drawing.Point(10, 181)
        Me.lblEducacionOtro.Name = "lblEducacionOtro"
        Me.lblEducacionOtro.Size = New System.Drawing.Size(140, 20)
        Me.lblEducacionOtro.TabIndex = 12
        Me.lblEducacionOtro.Text = "Otro"
        '
        'txtEducacionViaje
        '
        Me.txtEducacionViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEducacionViaje.Location = New System.Drawing.Point(155, 148)
        Me.txtEducacionViaje.Name = "txtEducacionViaje"
        Me.txtEducacionViaje.Size = New System.Drawing.Size(130, 22)
        Me.txtEducacionViaje.TabIndex = 4
        Me.txtEducacionViaje.Text = "0"
        '
        'lblEducacionViaje
        '
        Me.lblEducacionViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEducacionViaje.Location = New System.Drawing.Point(10, 151)
        Me.lblEducacionViaje.Name = "lblEducacionViaje"
        Me.lblEducacionViaje.Size = New System.Drawing.Size(140, 20)
        Me.lblEducacionViaje.TabIndex = 11
        Me.lblEducacionViaje.Text = "Viajes"
        '
        'txtEducacionCuido
        '
        Me.txtEducacionCuido.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEducacionCuido.Location = New System.Drawing.Point(155, 118)
        Me.txtEducacionCuido.Name = "txtEducacionCuido"
        Me.txtEducacionCuido.Size = New System.Drawing.Size(130, 22)
        Me.txtEducacionCuido.TabIndex = 3
        Me.txtEducacionCuido.Text = "0"
        '
        'lblEducacionCuido
        '
        Me.lblEducacionCuido.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEducacionCuido.Location = New System.Drawing.Point(10, 121)
        Me.lblEducacionCuido.Name = "lblEducacionCuido"
        Me.lblEducacionCuido.Size = New System.Drawing.Size(140, 20)
        Me.lblEducacionCuido.TabIndex = 10
        Me.lblEducacionCuido.Text = "Cuido"
        '
        'txtEducacionLibro
        '
        Me.txtEducacionLibro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEducacionLibro.Location = New System.Drawing.Point(155, 88)
        Me.txtEducacionLibro.Name = "txtEducacionLibro"
        Me.txtEducacionLibro.Size = New System.Drawing.Size(130, 22)
        Me.txtEducacionLibro.TabIndex = 2
        Me.txtEducacionLibro.Text = "0"
        '
        'lblEducacionLibro
        '
        Me.lblEducacionLibro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEducacionLibro.Location = New System.Drawing.Point(10, 91)
        Me.lblEducacionLibro.Name = "lblEducacionLibro"
        Me.lblEducacionLibro.Size = New System.Drawing.Size(140, 20)
        Me.lblEducacionLibro.TabIndex = 9
        Me.lblEducacionLibro.Text = "Libros"
        '
        'txtEducacionMerienda
        '
        Me.txtEducacionMerienda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEducacionMerienda.Location = New System.Drawing.Point(155, 58)
        Me.txtEducacionMerienda.Name = "txtEducacionMerienda"
        Me.txtEducacionMerienda.Size = New System.Drawing.Size(130, 22)
        Me.txtEducacionMerienda.TabIndex = 1
        Me.txtEducacionMerienda.Text = "0"
        '
        'lblEducacionMerienda
        '
        Me.lblEducacionMerienda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEducacionMerienda.Location = New System.Drawing.Point(10, 61)
        Me.lblEducacionMerienda.Name = "lblEducacionMerienda"
        Me.lblEducacionMerienda.Size = New System.Drawing.Size(140, 20)
        Me.lblEducacionMerienda.TabIndex = 8
        Me.lblEducacionMerienda.Text = "Merienda"
        '
        'txtEducacionMatricula
        '
        Me.txtEducacionMatricula.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEducacionMatricula.Location = New System.Drawing.Point(155, 28)
        Me.txtEducacionMatricula.Name = "txtEducacionMatricula"
        Me.txtEducacionMatricula.Size = New System.Drawing.Size(130, 22)
        Me.txtEducacionMatricula.TabIndex = 0
        Me.txtEducacionMatricula.Text = "0"
        '
        'lblEducacionMatricula
        '
        Me.lblEducacionMatricula.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEducacionMatricula.Location = New System.Drawing.Point(10, 31)
        Me.lblEducacionMatricula.Name = "lblEducacionMatricula"
        Me.lblEducacionMatricula.Size = New System.Drawing.Size(140, 20)
        Me.lblEducacionMatricula.TabIndex = 7
        Me.lblEducacionMatricula.Text = "Matricula"
        '
        'gbTarjetaDeuda
        '
        Me.gbTarjetaDeuda.Controls.Add(Me.Panel12)
        Me.gbTarjetaDeuda.Controls.Add(Me.txtTarjetaOtro)
        Me.gbTarjetaDeuda.Controls.Add(Me.lblTarjetaOtro)
        Me.gbTarjetaDeuda.Controls.Add(Me.txtTarjetaPrestamo2)
        Me.gbTarjetaDeuda.Controls.Add(Me.lblTarjetaPrestamo2)
        Me.gbTarjetaDeuda.Controls.Add(Me.txtTarjetaPrestamo1)
        Me.gbTarjetaDeuda.Controls.Add(Me.lblTarjetaPrestamo1)
        Me.gbTarjetaDeuda.Controls.Add(Me.txtTarjetaTarjeta3)
        Me.gbTarjetaDeuda.Controls.Add(Me.lblTarjetaTarjeta3)
        Me.gbTarjetaDeuda.Controls.Add(Me.txtTarjetaTarjeta2)
        Me.gbTarjetaDeuda.Controls.Add(Me.lblTarjetaTarjeta2)
        Me.gbTarjetaDeuda.Controls.Add(Me.txtTarjetaTarjeta1)
        Me.gbTarjetaDeuda.Controls.Add(Me.lblTarjetaTarjeta1)
        Me.gbTarjetaDeuda.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTarjetaDeuda.Location = New System.Drawing.Point(320, 548)
        Me.gbTarjetaDeuda.Name = "gbTarjetaDeuda"
        Me.gbTarjetaDeuda.Size = New System.Drawing.Size(300, 262)
        Me.gbTarjetaDeuda.TabIndex = 9
        Me.gbTarjetaDeuda.Text = "Tarjetas/Deudas"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.txtTarjetaTotal)
        Me.Panel12.Controls.Add(Me.lblTarjetaTotal)
        Me.Panel12.Location = New System.Drawing.Point(8, 218)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(284, 36)
        Me.Panel12.TabIndex = 6
        '
        'txtTarjetaTotal
        '
        Me.txtTarjetaTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtTarjetaTotal.Name = "txtTarjetaTotal"
        Me.txtTarjetaTotal.ReadOnly = True
        Me.txtTarjetaTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtTarjetaTotal.TabIndex = 0
        Me.txtTarjetaTotal.TabStop = False
        Me.txtTarjetaTotal.Text = "0"
        '
        'lblTarjetaTotal
        '
        Me.lblTarjetaTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblTarjetaTotal.Name = "lblTarjetaTotal"
        Me.lblTarjetaTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblTarjetaTotal.TabIndex = 1
        Me.lblTarjetaTotal.Text = "Total"
        '
        'txtTarjetaOtro
        '
        Me.txtTarjetaOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTarjetaOtro.Location = New System.Drawing.Point(155, 178)
        Me.txtTarjetaOtro.Name = "txtTarjetaOtro"
        Me.txtTarjetaOtro.Size = New System.Drawing.Size(130, 22)
        Me.txtTarjetaOtro.TabIndex = 5
        Me.txtTarjetaOtro.Text = "0"
        '
        'lblTarjetaOtro
        '
        Me.lblTarjetaOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarjetaOtro.Location = New System.Drawing.Point(10, 181)
        Me.lblTarjetaOtro.Name = "lblTarjetaOtro"
        Me.lblTarjetaOtro.Size = New System.Drawing.Size(140, 20)
        Me.lblTarjetaOtro.TabIndex = 12
        Me.lblTarjetaOtro.Text = "Otro"
        '
        'txtTarjetaPrestamo2
        '
        Me.txtTarjetaPrestamo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTarjetaPrestamo2.Location = New System.Drawing.Point(155, 148)
        Me.txtTarjetaPrestamo2.Name = "txtTarjetaPrestamo2"
        Me.txtTarjetaPrestamo2.Size = New System.Drawing.Size(130, 22)
        Me.txtTarjetaPrestamo2.TabIndex = 4
        Me.txtTarjetaPrestamo2.Text = "0"
        '
        'lblTarjetaPrestamo2
        '
        Me.lblTarjetaPrestamo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarjetaPrestamo2.Location = New System.Drawing.Point(10, 151)
        Me.lblTarjetaPrestamo2.Name = "lblTarjetaPrestamo2"
        Me.lblTarjetaPrestamo2.Size = New System.Drawing.Size(140, 20)
        Me.lblTarjetaPrestamo2.TabIndex = 11
        Me.lblTarjetaPrestamo2.Text = "Prestamo 2"
        '
        'txtTarjetaPrestamo1
        '
        Me.txtTarjetaPrestamo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTarjetaPrestamo1.Location = New System.Drawing.Point(155, 118)
        Me.txtTarjetaPrestamo1.Name = "txtTarjetaPrestamo1"
        Me.txtTarjetaPrestamo1.Size = New System.Drawing.Size(130, 22)
        Me.txtTarjetaPrestamo1.TabIndex = 3
        Me.txtTarjetaPrestamo1.Text = "0"
        '
        'lblTarjetaPrestamo1
        '
        Me.lblTarjetaPrestamo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarjetaPrestamo1.Location = New System.Drawing.Point(10, 121)
        Me.lblTarjetaPrestamo1.Name = "lblTarjetaPrestamo1"
        Me.lblTarjetaPrestamo1.Size = New System.Drawing.Size(140, 20)
        Me.lblTarjetaPrestamo1.TabIndex = 10
        Me.lblTarjetaPrestamo1.Text = "Prestamo 1"
        '
        'txtTarjetaTarjeta3
        '
        Me.txtTarjetaTarjeta3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTarjetaTarjeta3.Location = New System.Drawing.Point(155, 88)
        Me.txtTarjetaTarjeta3.Name = "txtTarjetaTarjeta3"
        Me.txtTarjetaTarjeta3.Size = New System.Drawing.Size(130, 22)
        Me.txtTarjetaTarjeta3.TabIndex = 2
        Me.txtTarjetaTarjeta3.Text = "0"
        '
        'lblTarjetaTarjeta3
        '
        Me.lblTarjetaTarjeta3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarjetaTarjeta3.Location = New System.Drawing.Point(10, 91)
        Me.lblTarjetaTarjeta3.Name = "lblTarjetaTarjeta3"
        Me.lblTarjetaTarjeta3.Size = New System.Drawing.Size(140, 20)
        Me.lblTarjetaTarjeta3.TabIndex = 9
        Me.lblTarjetaTarjeta3.Text = "Tarjeta 3"
        '
        'txtTarjetaTarjeta2
        '
        Me.txtTarjetaTarjeta2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTarjetaTarjeta2.Location = New System.Drawing.Point(155, 58)
        Me.txtTarjetaTarjeta2.Name = "txtTarjetaTarjeta2"
        Me.txtTarjetaTarjeta2.Size = New System.Drawing.Size(130, 22)
        Me.txtTarjetaTarjeta2.TabIndex = 1
        Me.txtTarjetaTarjeta2.Text = "0"
        '
        'lblTarjetaTarjeta2
        '
        Me.lblTarjetaTarjeta2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarjetaTarjeta2.Location = New System.Drawing.Point(10, 61)
        Me.lblTarjetaTarjeta2.Name = "lblTarjetaTarjeta2"
        Me.lblTarjetaTarjeta2.Size = New System.Drawing.Size(140, 20)
        Me.lblTarjetaTarjeta2.TabIndex = 8
        Me.lblTarjetaTarjeta2.Text = "Tarjeta 2"
        '
        'txtTarjetaTarjeta1
        '
        Me.txtTarjetaTarjeta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTarjetaTarjeta1.Location = New System.Drawing.Point(155, 28)
        Me.txtTarjetaTarjeta1.Name = "txtTarjetaTarjeta1"
        Me.txtTarjetaTarjeta1.Size = New System.Drawing.Size(130, 22)
        Me.txtTarjetaTarjeta1.TabIndex = 0
        Me.txtTarjetaTarjeta1.Text = "0"
        '
        'lblTarjetaTarjeta1
        '
        Me.lblTarjetaTarjeta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTarjetaTarjeta1.Location = New System.Drawing.Point(10, 31)
        Me.lblTarjetaTarjeta1.Name = "lblTarjetaTarjeta1"
        Me.lblTarjetaTarjeta1.Size = New System.Drawing.Size(140, 20)
        Me.lblTarjetaTarjeta1.TabIndex = 7
        Me.lblTarjetaTarjeta1.Text = "Tarjeta 1"
        '
        'gbSeguro
        '
        Me.gbSeguro.Controls.Add(Me.Panel11)
        Me.gbSeguro.Controls.Add(Me.txtSeguroOtro)
        Me.gbSeguro.Controls.Add(Me.lblSeguroOtro)
        Me.gbSeguro.Controls.Add(Me.txtSeguroCancer)
        Me.gbSeguro.Controls.Add(Me.lblSeguroCancer)
        Me.gbSeguro.Controls.Add(Me.txtSeguroAuto)
        Me.gbSeguro.Controls.Add(Me.lblSeguroAuto)
        Me.gbSeguro.Controls.Add(Me.txtSeguroHogar)
        Me.gbSeguro.Controls.Add(Me.lblSeguroHogar)
        Me.gbSeguro.Controls.Add(Me.txtSeguroSalud)
        Me.gbSeguro.Controls.Add(Me.lblSeguroSalud)
        Me.gbSeguro.Controls.Add(Me.txtSeguroVida)
        Me.gbSeguro.Controls.Add(Me.lblSeguroVida)
        Me.gbSeguro.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSeguro.Location = New System.Drawing.Point(10, 548)
        Me.gbSeguro.Name = "gbSeguro"
        Me.gbSeguro.Size = New System.Drawing.Size(300, 262)
        Me.gbSeguro.TabIndex = 8
        Me.gbSeguro.Text = "Seguros"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.txtSeguroTotal)
        Me.Panel11.Controls.Add(Me.lblSeguroTotal)
        Me.Panel11.Location = New System.Drawing.Point(8, 218)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(284, 36)
        Me.Panel11.TabIndex = 6
        '
        'txtSeguroTotal
        '
        Me.txtSeguroTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtSeguroTotal.Name = "txtSeguroTotal"
        Me.txtSeguroTotal.ReadOnly = True
        Me.txtSeguroTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtSeguroTotal.TabIndex = 0
        Me.txtSeguroTotal.TabStop = False
        Me.txtSeguroTotal.Text = "0"
        '
        'lblSeguroTotal
        '
        Me.lblSeguroTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblSeguroTotal.Name = "lblSeguroTotal"
        Me.lblSeguroTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblSeguroTotal.TabIndex = 1
        Me.lblSeguroTotal.Text = "Total"
        '
        'txtSeguroOtro
        '
        Me.txtSeguroOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeguroOtro.Location = New System.Drawing.Point(155, 178)
        Me.txtSeguroOtro.Name = "txtSeguroOtro"
        Me.txtSeguroOtro.Size = New System.Drawing.Size(130, 22)
        Me.txtSeguroOtro.TabIndex = 5
        Me.txtSeguroOtro.Text = "0"
        '
        'lblSeguroOtro
        '
        Me.lblSeguroOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguroOtro.Location = New System.Drawing.Point(10, 181)
        Me.lblSeguroOtro.Name = "lblSeguroOtro"
        Me.lblSeguroOtro.Size = New System.Drawing.Size(140, 20)
        Me.lblSeguroOtro.TabIndex = 12
        Me.lblSeguroOtro.Text = "Otro"
        '
        'txtSeguroCancer
        '
        Me.txtSeguroCancer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeguroCancer.Location = New System.Drawing.Point(155, 148)
        Me.txtSeguroCancer.Name = "txtSeguroCancer"
        Me.txtSeguroCancer.Size = New System.Drawing.Size(130, 22)
        Me.txtSeguroCancer.TabIndex = 4
        Me.txtSeguroCancer.Text = "0"
        '
        'lblSeguroCancer
        '
        Me.lblSeguroCancer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguroCancer.Location = New System.Drawing.Point(10, 151)
        Me.lblSeguroCancer.Name = "lblSeguroCancer"
        Me.lblSeguroCancer.Size = New System.Drawing.Size(140, 20)
        Me.lblSeguroCancer.TabIndex = 11
        Me.lblSeguroCancer.Text = "Cancer"
        '
        'txtSeguroAuto
        '
        Me.txtSeguroAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeguroAuto.Location = New System.Drawing.Point(155, 118)
        Me.txtSeguroAuto.Name = "txtSeguroAuto"
        Me.txtSeguroAuto.Size = New System.Drawing.Size(130, 22)
        Me.txtSeguroAuto.TabIndex = 3
        Me.txtSeguroAuto.Text = "0"
        '
        'lblSeguroAuto
        '
        Me.lblSeguroAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguroAuto.Location = New System.Drawing.Point(10, 121)
        Me.lblSeguroAuto.Name = "lblSeguroAuto"
        Me.lblSeguroAuto.Size = New System.Drawing.Size(140, 20)
        Me.lblSeguroAuto.TabIndex = 10
        Me.lblSeguroAuto.Text = "Auto"
        '
        'txtSeguroHogar
        '
        Me.txtSeguroHogar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeguroHogar.Location = New System.Drawing.Point(155, 88)
        Me.txtSeguroHogar.Name = "txtSeguroHogar"
        Me.txtSeguroHogar.Size = New System.Drawing.Size(130, 22)
        Me.txtSeguroHogar.TabIndex = 2
        Me.txtSeguroHogar.Text = "0"
        '
        'lblSeguroHogar
        '
        Me.lblSeguroHogar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguroHogar.Location = New System.Drawing.Point(10, 91)
        Me.lblSeguroHogar.Name = "lblSeguroHogar"
        Me.lblSeguroHogar.Size = New System.Drawing.Size(140, 20)
        Me.lblSeguroHogar.TabIndex = 9
        Me.lblSeguroHogar.Text = "Hogar"
        '
        'txtSeguroSalud
        '
        Me.txtSeguroSalud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeguroSalud.Location = New System.Drawing.Point(155, 58)
        Me.txtSeguroSalud.Name = "txtSeguroSalud"
        Me.txtSeguroSalud.Size = New System.Drawing.Size(130, 22)
        Me.txtSeguroSalud.TabIndex = 1
        Me.txtSeguroSalud.Text = "0"
        '
        'lblSeguroSalud
        '
        Me.lblSeguroSalud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguroSalud.Location = New System.Drawing.Point(10, 61)
        Me.lblSeguroSalud.Name = "lblSeguroSalud"
        Me.lblSeguroSalud.Size = New System.Drawing.Size(140, 20)
        Me.lblSeguroSalud.TabIndex = 8
        Me.lblSeguroSalud.Text = "Salud"
        '
        'txtSeguroVida
        '
        Me.txtSeguroVida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeguroVida.Location = New System.Drawing.Point(155, 28)
        Me.txtSeguroVida.Name = "txtSeguroVida"
        Me.txtSeguroVida.Size = New System.Drawing.Size(130, 22)
        Me.txtSeguroVida.TabIndex = 0
        Me.txtSeguroVida.Text = "0"
        '
        'lblSeguroVida
        '
        Me.lblSeguroVida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguroVida.Location = New System.Drawing.Point(10, 31)
        Me.lblSeguroVida.Name = "lblSeguroVida"
        Me.lblSeguroVida.Size = New System.Drawing.Size(140, 20)
        Me.lblSeguroVida.TabIndex = 7
        Me.lblSeguroVida.Text = "Vida"
        '
        'gbMedico
        '
        Me.gbMedico.Controls.Add(Me.Panel10)
        Me.gbMedico.Controls.Add(Me.txtSaludOtro)
        Me.gbMedico.Controls.Add(Me.lblSaludOtro)
        Me.gbMedico.Controls.Add(Me.txtSaludMedicina)
        Me.gbMedico.Controls.Add(Me.lblSaludVitamina)
        Me.gbMedico.Controls.Add(Me.txtSaludGimnasio)
        Me.gbMedico.Controls.Add(Me.lblSaludGimnasio)
        Me.gbMedico.Controls.Add(Me.txtSaludLaboratorio)
        Me.gbMedico.Controls.Add(Me.lblSaludLaboratorio)
        Me.gbMedico.Controls.Add(Me.txtSaludDoctor)
        Me.gbMedico.Controls.Add(Me.lblSaludDoctor)
        Me.gbMedico.Controls.Add(Me.txtSaludMedicamento)
        Me.gbMedico.Controls.Add(Me.lblSaludMedicamento)
        Me.gbMedico.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMedico.Location = New System.Drawing.Point(940, 278)
        Me.gbMedico.Name = "gbMedico"
        Me.gbMedico.Size = New System.Drawing.Size(300, 262)
        Me.gbMedico.TabIndex = 7
        Me.gbMedico.Text = "Salud"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.txtSaludTotal)
        Me.Panel10.Controls.Add(Me.lblSaludTotal)
        Me.Panel10.Location = New System.Drawing.Point(8, 218)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(284, 36)
        Me.Panel10.TabIndex = 6
        '
        'txtSaludTotal
        '
        Me.txtSaludTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtSaludTotal.Name = "txtSaludTotal"
        Me.txtSaludTotal.ReadOnly = True
        Me.txtSaludTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtSaludTotal.TabIndex = 0
        Me.txtSaludTotal.TabStop = False
        Me.txtSaludTotal.Text = "0"
        '
        'lblSaludTotal
        '
        Me.lblSaludTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblSaludTotal.Name = "lblSaludTotal"
        Me.lblSaludTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblSaludTotal.TabIndex = 1
        Me.lblSaludTotal.Text = "Total"
        '
        'txtSaludOtro
        '
        Me.txtSaludOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaludOtro.Location = New System.Drawing.Point(155, 178)
        Me.txtSaludOtro.Name = "txtSaludOtro"
        Me.txtSaludOtro.Size = New System.Drawing.Size(130, 22)
        Me.txtSaludOtro.TabIndex = 5
        Me.txtSaludOtro.Text = "0"
        '
        'lblSaludOtro
        '
        Me.lblSaludOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaludOtro.Location = New System.Drawing.Point(10, 181)
        Me.lblSaludOtro.Name = "lblSaludOtro"
        Me.lblSaludOtro.Size = New System.Drawing.Size(140, 20)
        Me.lblSaludOtro.TabIndex = 12
        Me.lblSaludOtro.Text = "Otro"
        '
        'txtSaludMedicina
        '
        Me.txtSaludMedicina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaludMedicina.Location = New System.Drawing.Point(155, 148)
        Me.txtSaludMedicina.Name = "txtSaludMedicina"
        Me.txtSaludMedicina.Size = New System.Drawing.Size(130, 22)
        Me.txtSaludMedicina.TabIndex = 4
        Me.txtSaludMedicina.Text = "0"
        '
        'lblSaludVitamina
        '
        Me.lblSaludVitamina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaludVitamina.Location = New System.Drawing.Point(10, 151)
        Me.lblSaludVitamina.Name = "lblSaludVitamina"
        Me.lblSaludVitamina.Size = New System.Drawing.Size(140, 20)
        Me.lblSaludVitamina.TabIndex = 11
        Me.lblSaludVitamina.Text = "Vitaminas"
        '
        'txtSaludGimnasio
        '
        Me.txtSaludGimnasio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaludGimnasio.Location = New System.Drawing.Point(155, 118)
        Me.txtSaludGimnasio.Name = "txtSaludGimnasio"
        Me.txtSaludGimnasio.Size = New System.Drawing.Size(130, 22)
        Me.txtSaludGimnasio.TabIndex = 3
        Me.txtSaludGimnasio.Text = "0"
        '
        'lblSaludGimnasio
        '
        Me.lblSaludGimnasio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaludGimnasio.Location = New System.Drawing.Point(10, 121)
        Me.lblSaludGimnasio.Name = "lblSaludGimnasio"
        Me.lblSaludGimnasio.Size = New System.Drawing.Size(140, 20)
        Me.lblSaludGimnasio.TabIndex = 10
        Me.lblSaludGimnasio.Text = "Gimnasio"
        '
        'txtSaludLaboratorio
        '
        Me.txtSaludLaboratorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaludLaboratorio.Location = New System.Drawing.Point(155, 88)
        Me.txtSaludLaboratorio.Name = "txtSaludLaboratorio"
        Me.txtSaludLaboratorio.Size = New System.Drawing.Size(130, 22)
        Me.txtSaludLaboratorio.TabIndex = 2
        Me.txtSaludLaboratorio.Text = "0"
        '
        'lblSaludLaboratorio
        '
        Me.lblSaludLaboratorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaludLaboratorio.Location = New System.Drawing.Point(10, 91)
        Me.lblSaludLaboratorio.Name = "lblSaludLaboratorio"
        Me.lblSaludLaboratorio.Size = New System.Drawing.Size(140, 20)
        Me.lblSaludLaboratorio.TabIndex = 9
        Me.lblSaludLaboratorio.Text = "Laboratorio"
        '
        'txtSaludDoctor
        '
        Me.txtSaludDoctor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaludDoctor.Location = New System.Drawing.Point(155, 58)
        Me.txtSaludDoctor.Name = "txtSaludDoctor"
        Me.txtSaludDoctor.Size = New System.Drawing.Size(130, 22)
        Me.txtSaludDoctor.TabIndex = 1
        Me.txtSaludDoctor.Text = "0"
        '
        'lblSaludDoctor
        '
        Me.lblSaludDoctor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaludDoctor.Location = New System.Drawing.Point(10, 61)
        Me.lblSaludDoctor.Name = "lblSaludDoctor"
        Me.lblSaludDoctor.Size = New System.Drawing.Size(140, 20)
        Me.lblSaludDoctor.TabIndex = 8
        Me.lblSaludDoctor.Text = "Doctor"
        '
        'txtSaludMedicamento
        '
        Me.txtSaludMedicamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaludMedicamento.Location = New System.Drawing.Point(155, 28)
        Me.txtSaludMedicamento.Name = "txtSaludMedicamento"
        Me.txtSaludMedicamento.Size = New System.Drawing.Size(130, 22)
        Me.txtSaludMedicamento.TabIndex = 0
        Me.txtSaludMedicamento.Text = "0"
        '
        'lblSaludMedicamento
        '
        Me.lblSaludMedicamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaludMedicamento.Location = New System.Drawing.Point(10, 31)
        Me.lblSaludMedicamento.Name = "lblSaludMedicamento"
        Me.lblSaludMedicamento.Size = New System.Drawing.Size(140, 20)
        Me.lblSaludMedicamento.TabIndex = 7
        Me.lblSaludMedicamento.Text = "Medicamentos"
        '
        'gbRopa
        '
        Me.gbRopa.Controls.Add(Me.Panel9)
        Me.gbRopa.Controls.Add(Me.txtRopaOtros)
        Me.gbRopa.Controls.Add(Me.lblRopaOtros)
        Me.gbRopa.Controls.Add(Me.txtRopaEscuela)
        Me.gbRopa.Controls.Add(Me.lblRopaEscuela)
        Me.gbRopa.Controls.Add(Me.txtRopaTrabajo)
        Me.gbRopa.Controls.Add(Me.lblRopaTrabajo)
        Me.gbRopa.Controls.Add(Me.txtRopaHijos)
        Me.gbRopa.Controls.Add(Me.lblRopaHijos)
        Me.gbRopa.Controls.Add(Me.txtRopaInternet)
        Me.gbRopa.Controls.Add(Me.lblRopaInternet)
        Me.gbRopa.Controls.Add(Me.TxtRopaTienda)
        Me.gbRopa.Controls.Add(Me.lblRopaTienda)
        Me.gbRopa.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRopa.Location = New System.Drawing.Point(630, 278)
        Me.gbRopa.Name = "gbRopa"
        Me.gbRopa.Size = New System.Drawing.Size(300, 262)
        Me.gbRopa.TabIndex = 6
        Me.gbRopa.Text = "Ropa"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.txtRopaTotal)
        Me.Panel9.Controls.Add(Me.lblRopaTotal)
        Me.Panel9.Location = New System.Drawing.Point(8, 218)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(284, 36)
        Me.Panel9.TabIndex = 6
        '
        'txtRopaTotal
        '
        Me.txtRopaTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtRopaTotal.Name = "txtRopaTotal"
        Me.txtRopaTotal.ReadOnly = True
        Me.txtRopaTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtRopaTotal.TabIndex = 0
        Me.txtRopaTotal.TabStop = False
        Me.txtRopaTotal.Text = "0"
        '
        'lblRopaTotal
        '
        Me.lblRopaTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblRopaTotal.Name = "lblRopaTotal"
        Me.lblRopaTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblRopaTotal.TabIndex = 1
        Me.lblRopaTotal.Text = "Total"
        '
        'txtRopaOtros
        '
        Me.txtRopaOtros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRopaOtros.Location = New System.Drawing.Point(155, 178)
        Me.txtRopaOtros.Name = "txtRopaOtros"
        Me.txtRopaOtros.Size = New System.Drawing.Size(130, 22)
        Me.txtRopaOtros.TabIndex = 5
        Me.txtRopaOtros.Text = "0"
        '
        'lblRopaOtros
        '
        Me.lblRopaOtros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRopaOtros.Location = New System.Drawing.Point(10, 181)
        Me.lblRopaOtros.Name = "lblRopaOtros"
        Me.lblRopaOtros.Size = New System.Drawing.Size(140, 20)
        Me.lblRopaOtros.TabIndex = 12
        Me.lblRopaOtros.Text = "Otros"
        '
        'txtRopaEscuela
        '
        Me.txtRopaEscuela.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRopaEscuela.Location = New System.Drawing.Point(155, 148)
        Me.txtRopaEscuela.Name = "txtRopaEscuela"
        Me.txtRopaEscuela.Size = New System.Drawing.Size(130, 22)
        Me.txtRopaEscuela.TabIndex = 4
        Me.txtRopaEscuela.Text = "0"
        '
        'lblRopaEscuela
        '
        Me.lblRopaEscuela.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRopaEscuela.Location = New System.Drawing.Point(10, 151)
        Me.lblRopaEscuela.Name = "lblRopaEscuela"
        Me.lblRopaEscuela.Size = New System.Drawing.Size(140, 20)
        Me.lblRopaEscuela.TabIndex = 11
        Me.lblRopaEscuela.Text = "Escuela"
        '
        'txtRopaTrabajo
        '
        Me.txtRopaTrabajo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRopaTrabajo.Location = New System.Drawing.Point(155, 118)
        Me.txtRopaTrabajo.Name = "txtRopaTrabajo"
        Me.txtRopaTrabajo.Size = New System.Drawing.Size(130, 22)
        Me.txtRopaTrabajo.TabIndex = 3
        Me.txtRopaTrabajo.Text = "0"
        '
        'lblRopaTrabajo
        '
        Me.lblRopaTrabajo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRopaTrabajo.Location = New System.Drawing.Point(10, 121)
        Me.lblRopaTrabajo.Name = "lblRopaTrabajo"
        Me.lblRopaTrabajo.Size = New System.Drawing.Size(140, 20)
        Me.lblRopaTrabajo.TabIndex = 10
        Me.lblRopaTrabajo.Text = "Trabajo"
        '
        'txtRopaHijos
        '
        Me.txtRopaHijos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRopaHijos.Location = New System.Drawing.Point(155, 88)
        Me.txtRopaHijos.Name = "txtRopaHijos"
        Me.txtRopaHijos.Size = New System.Drawing.Size(130, 22)
        Me.txtRopaHijos.TabIndex = 2
        Me.txtRopaHijos.Text = "0"
        '
        'lblRopaHijos
        '
        Me.lblRopaHijos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRopaHijos.Location = New System.Drawing.Point(10, 91)
        Me.lblRopaHijos.Name = "lblRopaHijos"
        Me.lblRopaHijos.Size = New System.Drawing.Size(140, 20)
        Me.lblRopaHijos.TabIndex = 9
        Me.lblRopaHijos.Text = "Hijos"
        '
        'txtRopaInternet
        '
        Me.txtRopaInternet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRopaInternet.Location = New System.Drawing.Point(155, 58)
        Me.txtRopaInternet.Name = "txtRopaInternet"
        Me.txtRopaInternet.Size = New System.Drawing.Size(130, 22)
        Me.txtRopaInternet.TabIndex = 1
        Me.txtRopaInternet.Text = "0"
        '
        'lblRopaInternet
        '
        Me.lblRopaInternet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRopaInternet.Location = New System.Drawing.Point(10, 61)
        Me.lblRopaInternet.Name = "lblRopaInternet"
        Me.lblRopaInternet.Size = New System.Drawing.Size(140, 20)
        Me.lblRopaInternet.TabIndex = 8
        Me.lblRopaInternet.Text = "Internet"
        '
        'TxtRopaTienda
        '
        Me.TxtRopaTienda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRopaTienda.Location = New System.Drawing.Point(155, 28)
        Me.TxtRopaTienda.Name = "TxtRopaTienda"
        Me.TxtRopaTienda.Size = New System.Drawing.Size(130, 22)
        Me.TxtRopaTienda.TabIndex = 0
        Me.TxtRopaTienda.Text = "0"
        '
        'lblRopaTienda
        '
        Me.lblRopaTienda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRopaTienda.Location = New System.Drawing.Point(10, 31)
        Me.lblRopaTienda.Name = "lblRopaTienda"
        Me.lblRopaTienda.Size = New System.Drawing.Size(140, 20)
        Me.lblRopaTienda.TabIndex = 7
        Me.lblRopaTienda.Text = "Tienda"
        '
        'gbTransportacion
        '
        Me.gbTransportacion.Controls.Add(Me.Panel8)
        Me.gbTransportacion.Controls.Add(Me.txtTransportOtro)
        Me.gbTransportacion.Controls.Add(Me.lblTransportOtro)
        Me.gbTransportacion.Controls.Add(Me.txtTransportTaxi)
        Me.gbTransportacion.Controls.Add(Me.lblTransportTaxi)
        Me.gbTransportacion.Controls.Add(Me.txtTraportLavado)
        Me.gbTransportacion.Controls.Add(Me.lblTransportLavado)
        Me.gbTransportacion.Controls.Add(Me.txtTransportPeaje)
        Me.gbTransportacion.Controls.Add(Me.lblTransportPeaje)
        Me.gbTransportacion.Controls.Add(Me.txtTransportMant)
        Me.gbTransportacion.Controls.Add(Me.lblTransportMant)
        Me.gbTransportacion.Controls.Add(Me.txtTransportGasolina)
        Me.gbTransportacion.Controls.Add(Me.lblTransportGasolina)
        Me.gbTransportacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTransportacion.Location = New System.Drawing.Point(320, 278)
        Me.gbTransportacion.Name = "gbTransportacion"
        Me.gbTransportacion.Size = New System.Drawing.Size(300, 262)
        Me.gbTransportacion.TabIndex = 5
        Me.gbTransportacion.Text = "Transportacion"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.txtTransportTotal)
        Me.Panel8.Controls.Add(Me.lblTransportTotal)
        Me.Panel8.Location = New System.Drawing.Point(8, 218)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(284, 36)
        Me.Panel8.TabIndex = 6
        '
        'txtTransportTotal
        '
        Me.txtTransportTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtTransportTotal.Name = "txtTransportTotal"
        Me.txtTransportTotal.ReadOnly = True
        Me.txtTransportTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtTransportTotal.TabIndex = 0
        Me.txtTransportTotal.TabStop = False
        Me.txtTransportTotal.Text = "0"
        '
        'lblTransportTotal
        '
        Me.lblTransportTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblTransportTotal.Name = "lblTransportTotal"
        Me.lblTransportTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblTransportTotal.TabIndex = 1
        Me.lblTransportTotal.Text = "Total"
        '
        'txtTransportOtro
        '
        Me.txtTransportOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransportOtro.Location = New System.Drawing.Point(155, 178)
        Me.txtTransportOtro.Name = "txtTransportOtro"
        Me.txtTransportOtro.Size = New System.Drawing.Size(130, 22)
        Me.txtTransportOtro.TabIndex = 5
        Me.txtTransportOtro.Text = "0"
        '
        'lblTransportOtro
        '
        Me.lblTransportOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransportOtro.Location = New System.Drawing.Point(10, 181)
        Me.lblTransportOtro.Name = "lblTransportOtro"
        Me.lblTransportOtro.Size = New System.Drawing.Size(140, 20)
        Me.lblTransportOtro.TabIndex = 12
        Me.lblTransportOtro.Text = "Otro"
        '
        'txtTransportTaxi
        '
        Me.txtTransportTaxi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransportTaxi.Location = New System.Drawing.Point(155, 148)
        Me.txtTransportTaxi.Name = "txtTransportTaxi"
        Me.txtTransportTaxi.Size = New System.Drawing.Size(130, 22)
        Me.txtTransportTaxi.TabIndex = 4
        Me.txtTransportTaxi.Text = "0"
        '
        'lblTransportTaxi
        '
        Me.lblTransportTaxi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransportTaxi.Location = New System.Drawing.Point(10, 151)
        Me.lblTransportTaxi.Name = "lblTransportTaxi"
        Me.lblTransportTaxi.Size = New System.Drawing.Size(140, 20)
        Me.lblTransportTaxi.TabIndex = 11
        Me.lblTransportTaxi.Text = "Taxi"
        '
        'txtTraportLavado
        '
        Me.txtTraportLavado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTraportLavado.Location = New System.Drawing.Point(155, 118)
        Me.txtTraportLavado.Name = "txtTraportLavado"
        Me.txtTraportLavado.Size = New System.Drawing.Size(130, 22)
        Me.txtTraportLavado.TabIndex = 3
        Me.txtTraportLavado.Text = "0"
        '
        'lblTransportLavado
        '
        Me.lblTransportLavado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransportLavado.Location = New System.Drawing.Point(10, 121)
        Me.lblTransportLavado.Name = "lblTransportLavado"
        Me.lblTransportLavado.Size = New System.Drawing.Size(140, 20)
        Me.lblTransportLavado.TabIndex = 10
        Me.lblTransportLavado.Text = "Lavado"
        '
        'txtTransportPeaje
        '
        Me.txtTransportPeaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransportPeaje.Location = New System.Drawing.Point(155, 88)
        Me.txtTransportPeaje.Name = "txtTransportPeaje"
        Me.txtTransportPeaje.Size = New System.Drawing.Size(130, 22)
        Me.txtTransportPeaje.TabIndex = 2
        Me.txtTransportPeaje.Text = "0"
        '
        'lblTransportPeaje
        '
        Me.lblTransportPeaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransportPeaje.Location = New System.Drawing.Point(10, 91)
        Me.lblTransportPeaje.Name = "lblTransportPeaje"
        Me.lblTransportPeaje.Size = New System.Drawing.Size(140, 20)
        Me.lblTransportPeaje.TabIndex = 9
        Me.lblTransportPeaje.Text = "Peaje"
        '
        'txtTransportMant
        '
        Me.txtTransportMant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransportMant.Location = New System.Drawing.Point(155, 58)
        Me.txtTransportMant.Name = "txtTransportMant"
        Me.txtTransportMant.Size = New System.Drawing.Size(130, 22)
        Me.txtTransportMant.TabIndex = 1
        Me.txtTransportMant.Text = "0"
        '
        'lblTransportMant
        '
        Me.lblTransportMant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransportMant.Location = New System.Drawing.Point(10, 61)
        Me.lblTransportMant.Name = "lblTransportMant"
        Me.lblTransportMant.Size = New System.Drawing.Size(140, 20)
        Me.lblTransportMant.TabIndex = 8
        Me.lblTransportMant.Text = "Mantenimiento"
        '
        'txtTransportGasolina
        '
        Me.txtTransportGasolina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransportGasolina.Location = New System.Drawing.Point(155, 28)
        Me.txtTransportGasolina.Name = "txtTransportGasolina"
        Me.txtTransportGasolina.Size = New System.Drawing.Size(130, 22)
        Me.txtTransportGasolina.TabIndex = 0
        Me.txtTransportGasolina.Text = "0"
        '
        'lblTransportGasolina
        '
        Me.lblTransportGasolina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransportGasolina.Location = New System.Drawing.Point(10, 31)
        Me.lblTransportGasolina.Name = "lblTransportGasolina"
        Me.lblTransportGasolina.Size = New System.Drawing.Size(140, 20)
        Me.lblTransportGasolina.TabIndex = 7
        Me.lblTransportGasolina.Text = "Gasolina"
        '
        'gbUtilidades
        '
        Me.gbUtilidades.Controls.Add(Me.Panel7)
        Me.gbUtilidades.Controls.Add(Me.txtUtilidadOtros)
        Me.gbUtilidades.Controls.Add(Me.lblUtilidadOtros)
        Me.gbUtilidades.Controls.Add(Me.txtUtilidadWifi)
        Me.gbUtilidades.Controls.Add(Me.lblUtilidadWifi)
        Me.gbUtilidades.Controls.Add(Me.txtUtilidadCelular)
        Me.gbUtilidades.Controls.Add(Me.lblUtilidadCelular)
        Me.gbUtilidades.Controls.Add(Me.txtUtilidadAgua)
        Me.gbUtilidades.Controls.Add(Me.lblUtilidadAgua)
        Me.gbUtilidades.Controls.Add(Me.txtUtilidadGas)
        Me.gbUtilidades.Controls.Add(Me.lblUtilidadGas)
        Me.gbUtilidades.Controls.Add(Me.txtUtilidadElectricidad)
        Me.gbUtilidades.Controls.Add(Me.lblUtilidadElectricidad)
        Me.gbUtilidades.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbUtilidades.Location = New System.Drawing.Point(10, 278)
        Me.gbUtilidades.Name = "gbUtilidades"
        Me.gbUtilidades.Size = New System.Drawing.Size(300, 262)
        Me.gbUtilidades.TabIndex = 4
        Me.gbUtilidades.Text = "Utilidades"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.txtUtilidadTotal)
        Me.Panel7.Controls.Add(Me.lblUtilidadTotal)
        Me.Panel7.Location = New System.Drawing.Point(8, 218)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(284, 36)
        Me.Panel7.TabIndex = 6
        '
        'txtUtilidadTotal
        '
        Me.txtUtilidadTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtUtilidadTotal.Name = "txtUtilidadTotal"
        Me.txtUtilidadTotal.ReadOnly = True
        Me.txtUtilidadTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtUtilidadTotal.TabIndex = 0
        Me.txtUtilidadTotal.TabStop = False
        Me.txtUtilidadTotal.Text = "0"
        '
        'lblUtilidadTotal
        '
        Me.lblUtilidadTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblUtilidadTotal.Name = "lblUtilidadTotal"
        Me.lblUtilidadTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblUtilidadTotal.TabIndex = 1
        Me.lblUtilidadTotal.Text = "Total"
        '
        'txtUtilidadOtros
        '
        Me.txtUtilidadOtros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUtilidadOtros.Location = New System.Drawing.Point(155, 178)
        Me.txtUtilidadOtros.Name = "txtUtilidadOtros"
        Me.txtUtilidadOtros.Size = New System.Drawing.Size(130, 22)
        Me.txtUtilidadOtros.TabIndex = 5
        Me.txtUtilidadOtros.Text = "0"
        '
        'lblUtilidadOtros
        '
        Me.lblUtilidadOtros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUtilidadOtros.Location = New System.Drawing.Point(10, 181)
        Me.lblUtilidadOtros.Name = "lblUtilidadOtros"
        Me.lblUtilidadOtros.Size = New System.Drawing.Size(140, 20)
        Me.lblUtilidadOtros.TabIndex = 12
        Me.lblUtilidadOtros.Text = "Otros"
        '
        'txtUtilidadWifi
        '
        Me.txtUtilidadWifi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUtilidadWifi.Location = New System.Drawing.Point(155, 148)
        Me.txtUtilidadWifi.Name = "txtUtilidadWifi"
        Me.txtUtilidadWifi.Size = New System.Drawing.Size(130, 22)
        Me.txtUtilidadWifi.TabIndex = 4
        Me.txtUtilidadWifi.Text = "0"
        '
        'lblUtilidadWifi
        '
        Me.lblUtilidadWifi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUtilidadWifi.Location = New System.Drawing.Point(10, 151)
        Me.lblUtilidadWifi.Name = "lblUtilidadWifi"
        Me.lblUtilidadWifi.Size = New System.Drawing.Size(140, 20)
        Me.lblUtilidadWifi.TabIndex = 11
        Me.lblUtilidadWifi.Text = "Wifi"
        '
        'txtUtilidadCelular
        '
        Me.txtUtilidadCelular.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUtilidadCelular.Location = New System.Drawing.Point(155, 118)
        Me.txtUtilidadCelular.Name = "txtUtilidadCelular"
        Me.txtUtilidadCelular.Size = New System.Drawing.Size(130, 22)
        Me.txtUtilidadCelular.TabIndex = 3
        Me.txtUtilidadCelular.Text = "0"
        '
        'lblUtilidadCelular
        '
        Me.lblUtilidadCelular.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUtilidadCelular.Location = New System.Drawing.Point(10, 121)
        Me.lblUtilidadCelular.Name = "lblUtilidadCelular"
        Me.lblUtilidadCelular.Size = New System.Drawing.Size(140, 20)
        Me.lblUtilidadCelular.TabIndex = 10
        Me.lblUtilidadCelular.Text = "Celular"
        '
        'txtUtilidadAgua
        '
        Me.txtUtilidadAgua.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUtilidadAgua.Location = New System.Drawing.Point(155, 88)
        Me.txtUtilidadAgua.Name = "txtUtilidadAgua"
        Me.txtUtilidadAgua.Size = New System.Drawing.Size(130, 22)
        Me.txtUtilidadAgua.TabIndex = 2
        Me.txtUtilidadAgua.Text = "0"
        '
        'lblUtilidadAgua
        '
        Me.lblUtilidadAgua.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUtilidadAgua.Location = New System.Drawing.Point(10, 91)
        Me.lblUtilidadAgua.Name = "lblUtilidadAgua"
        Me.lblUtilidadAgua.Size = New System.Drawing.Size(140, 20)
        Me.lblUtilidadAgua.TabIndex = 9
        Me.lblUtilidadAgua.Text = "Agua"
        '
        'txtUtilidadGas
        '
        Me.txtUtilidadGas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUtilidadGas.Location = New System.Drawing.Point(155, 58)
        Me.txtUtilidadGas.Name = "txtUtilidadGas"
        Me.txtUtilidadGas.Size = New System.Drawing.Size(130, 22)
        Me.txtUtilidadGas.TabIndex = 1
        Me.txtUtilidadGas.Text = "0"
        '
        'lblUtilidadGas
        '
        Me.lblUtilidadGas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUtilidadGas.Location = New System.Drawing.Point(10, 61)
        Me.lblUtilidadGas.Name = "lblUtilidadGas"
        Me.lblUtilidadGas.Size = New System.Drawing.Size(140, 20)
        Me.lblUtilidadGas.TabIndex = 8
        Me.lblUtilidadGas.Text = "Gas"
        '
        'txtUtilidadElectricidad
        '
        Me.txtUtilidadElectricidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUtilidadElectricidad.Location = New System.Drawing.Point(155, 28)
        Me.txtUtilidadElectricidad.Name = "txtUtilidadElectricidad"
        Me.txtUtilidadElectricidad.Size = New System.Drawing.Size(130, 22)
        Me.txtUtilidadElectricidad.TabIndex = 0
        Me.txtUtilidadElectricidad.Text = "0"
        '
        'lblUtilidadElectricidad
        '
        Me.lblUtilidadElectricidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUtilidadElectricidad.Location = New System.Drawing.Point(10, 31)
        Me.lblUtilidadElectricidad.Name = "lblUtilidadElectricidad"
        Me.lblUtilidadElectricidad.Size = New System.Drawing.Size(140, 20)
        Me.lblUtilidadElectricidad.TabIndex = 7
        Me.lblUtilidadElectricidad.Text = "Electricidad"
        '
        'gbComida
        '
        Me.gbComida.Controls.Add(Me.Panel6)
        Me.gbComida.Controls.Add(Me.txtComidaOtro)
        Me.gbComida.Controls.Add(Me.lblComidaOtro)
        Me.gbComida.Controls.Add(Me.txtComidaSalida)
        Me.gbComida.Controls.Add(Me.lblComidaSalida)
        Me.gbComida.Controls.Add(Me.txtComidaEscuela)
        Me.gbComida.Controls.Add(Me.lblComidaEscuela)
        Me.gbComida.Controls.Add(Me.txtComidaAlmuerzo)
        Me.gbComida.Controls.Add(Me.lblComidaAlmuerzo)
        Me.gbComida.Controls.Add(Me.txtComidaRestaurante)
        Me.gbComida.Controls.Add(Me.lblComidaRestaurante)
        Me.gbComida.Controls.Add(Me.txtComidaMercado)
        Me.gbComida.Controls.Add(Me.lblComidaMercado)
        Me.gbComida.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbComida.Location = New System.Drawing.Point(940, 8)
        Me.gbComida.Name = "gbComida"
        Me.gbComida.Size = New System.Drawing.Size(300, 262)
        Me.gbComida.TabIndex = 3
        Me.gbComida.Text = "Comida"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.txtComidaTotal)
        Me.Panel6.Controls.Add(Me.lblComidaTotal)
        Me.Panel6.Location = New System.Drawing.Point(8, 218)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(284, 36)
        Me.Panel6.TabIndex = 6
        '
        'txtComidaTotal
        '
        Me.txtComidaTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtComidaTotal.Name = "txtComidaTotal"
        Me.txtComidaTotal.ReadOnly = True
        Me.txtComidaTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtComidaTotal.TabIndex = 0
        Me.txtComidaTotal.TabStop = False
        Me.txtComidaTotal.Text = "0"
        '
        'lblComidaTotal
        '
        Me.lblComidaTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblComidaTotal.Name = "lblComidaTotal"
        Me.lblComidaTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblComidaTotal.TabIndex = 1
        Me.lblComidaTotal.Text = "Total"
        '
        'txtComidaOtro
        '
        Me.txtComidaOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComidaOtro.Location = New System.Drawing.Point(155, 178)
        Me.txtComidaOtro.Name = "txtComidaOtro"
        Me.txtComidaOtro.Size = New System.Drawing.Size(130, 22)
        Me.txtComidaOtro.TabIndex = 5
        Me.txtComidaOtro.Text = "0"
        '
        'lblComidaOtro
        '
        Me.lblComidaOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComidaOtro.Location = New System.Drawing.Point(10, 181)
        Me.lblComidaOtro.Name = "lblComidaOtro"
        Me.lblComidaOtro.Size = New System.Drawing.Size(140, 20)
        Me.lblComidaOtro.TabIndex = 12
        Me.lblComidaOtro.Text = "Otro"
        '
        'txtComidaSalida
        '
        Me.txtComidaSalida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComidaSalida.Location = New System.Drawing.Point(155, 148)
        Me.txtComidaSalida.Name = "txtComidaSalida"
        Me.txtComidaSalida.Size = New System.Drawing.Size(130, 22)
        Me.txtComidaSalida.TabIndex = 4
        Me.txtComidaSalida.Text = "0"
        '
        'lblComidaSalida
        '
        Me.lblComidaSalida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComidaSalida.Location = New System.Drawing.Point(10, 151)
        Me.lblComidaSalida.Name = "lblComidaSalida"
        Me.lblComidaSalida.Size = New System.Drawing.Size(140, 20)
        Me.lblComidaSalida.TabIndex = 11
        Me.lblComidaSalida.Text = "Salidas"
        '
        'txtComidaEscuela
        '
        Me.txtComidaEscuela.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComidaEscuela.Location = New System.Drawing.Point(155, 118)
        Me.txtComidaEscuela.Name = "txtComidaEscuela"
        Me.txtComidaEscuela.Size = New System.Drawing.Size(130, 22)
        Me.txtComidaEscuela.TabIndex = 3
        Me.txtComidaEscuela.Text = "0"
        '
        'lblComidaEscuela
        '
        Me.lblComidaEscuela.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComidaEscuela.Location = New System.Drawing.Point(10, 121)
        Me.lblComidaEscuela.Name = "lblComidaEscuela"
        Me.lblComidaEscuela.Size = New System.Drawing.Size(140, 20)
        Me.lblComidaEscuela.TabIndex = 10
        Me.lblComidaEscuela.Text = "Escuela"
        '
        'txtComidaAlmuerzo
        '
        Me.txtComidaAlmuerzo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComidaAlmuerzo.Location = New System.Drawing.Point(155, 88)
        Me.txtComidaAlmuerzo.Name = "txtComidaAlmuerzo"
        Me.txtComidaAlmuerzo.Size = New System.Drawing.Size(130, 22)
        Me.txtComidaAlmuerzo.TabIndex = 2
        Me.txtComidaAlmuerzo.Text = "0"
        '
        'lblComidaAlmuerzo
        '
        Me.lblComidaAlmuerzo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComidaAlmuerzo.Location = New System.Drawing.Point(10, 91)
        Me.lblComidaAlmuerzo.Name = "lblComidaAlmuerzo"
        Me.lblComidaAlmuerzo.Size = New System.Drawing.Size(140, 20)
        Me.lblComidaAlmuerzo.TabIndex = 9
        Me.lblComidaAlmuerzo.Text = "Almuerzo"
        '
        'txtComidaRestaurante
        '
        Me.txtComidaRestaurante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComidaRestaurante.Location = New System.Drawing.Point(155, 58)
        Me.txtComidaRestaurante.Name = "txtComidaRestaurante"
        Me.txtComidaRestaurante.Size = New System.Drawing.Size(130, 22)
        Me.txtComidaRestaurante.TabIndex = 1
        Me.txtComidaRestaurante.Text = "0"
        '
        'lblComidaRestaurante
        '
        Me.lblComidaRestaurante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComidaRestaurante.Location = New System.Drawing.Point(10, 61)
        Me.lblComidaRestaurante.Name = "lblComidaRestaurante"
        Me.lblComidaRestaurante.Size = New System.Drawing.Size(140, 20)
        Me.lblComidaRestaurante.TabIndex = 8
        Me.lblComidaRestaurante.Text = "Restaurante"
        '
        'txtComidaMercado
        '
        Me.txtComidaMercado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComidaMercado.Location = New System.Drawing.Point(155, 28)
        Me.txtComidaMercado.Name = "txtComidaMercado"
        Me.txtComidaMercado.Size = New System.Drawing.Size(130, 22)
        Me.txtComidaMercado.TabIndex = 0
        Me.txtComidaMercado.Text = "0"
        '
        'lblComidaMercado
        '
        Me.lblComidaMercado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComidaMercado.Location = New System.Drawing.Point(10, 31)
        Me.lblComidaMercado.Name = "lblComidaMercado"
        Me.lblComidaMercado.Size = New System.Drawing.Size(140, 20)
        Me.lblComidaMercado.TabIndex = 7
        Me.lblComidaMercado.Text = "Mercado"
        '
        'gbCasa
        '
        Me.gbCasa.Controls.Add(Me.Panel5)
        Me.gbCasa.Controls.Add(Me.txtCasaOtro)
        Me.gbCasa.Controls.Add(Me.lblCasaOtro)
        Me.gbCasa.Controls.Add(Me.txtCasaMuebleria)
        Me.gbCasa.Controls.Add(Me.lblCasaMuebleria)
        Me.gbCasa.Controls.Add(Me.txtCasaMantenimiento)
        Me.gbCasa.Controls.Add(Me.lblCasaMantenimiento)
        Me.gbCasa.Controls.Add(Me.txtCasaAlquiler)
        Me.gbCasa.Controls.Add(Me.lblCasaAlquiler)
        Me.gbCasa.Controls.Add(Me.txtCasaHipoteca2)
        Me.gbCasa.Controls.Add(Me.lblCasaHipoteca2)
        Me.gbCasa.Controls.Add(Me.txtCasaHipoteca1)
        Me.gbCasa.Controls.Add(Me.lblCasaHipoteca1)
        Me.gbCasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCasa.Location = New System.Drawing.Point(630, 8)
        Me.gbCasa.Name = "gbCasa"
        Me.gbCasa.Size = New System.Drawing.Size(300, 262)
        Me.gbCasa.TabIndex = 2
        Me.gbCasa.Text = "Casa"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.txtCasaTotal)
        Me.Panel5.Controls.Add(Me.lblCasaTotal)
        Me.Panel5.Location = New System.Drawing.Point(8, 218)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(284, 36)
        Me.Panel5.TabIndex = 6
        '
        'txtCasaTotal
        '
        Me.txtCasaTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtCasaTotal.Name = "txtCasaTotal"
        Me.txtCasaTotal.ReadOnly = True
        Me.txtCasaTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtCasaTotal.TabIndex = 0
        Me.txtCasaTotal.TabStop = False
        Me.txtCasaTotal.Text = "0"
        '
        'lblCasaTotal
        '
        Me.lblCasaTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblCasaTotal.Name = "lblCasaTotal"
        Me.lblCasaTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblCasaTotal.TabIndex = 1
        Me.lblCasaTotal.Text = "Total"
        '
        'txtCasaOtro
        '
        Me.txtCasaOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCasaOtro.Location = New System.Drawing.Point(155, 178)
        Me.txtCasaOtro.Name = "txtCasaOtro"
        Me.txtCasaOtro.Size = New System.Drawing.Size(130, 22)
        Me.txtCasaOtro.TabIndex = 5
        Me.txtCasaOtro.Text = "0"
        '
        'lblCasaOtro
        '
        Me.lblCasaOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCasaOtro.Location = New System.Drawing.Point(10, 181)
        Me.lblCasaOtro.Name = "lblCasaOtro"
        Me.lblCasaOtro.Size = New System.Drawing.Size(140, 20)
        Me.lblCasaOtro.TabIndex = 12
        Me.lblCasaOtro.Text = "Otro"
        '
        'txtCasaMuebleria
        '
        Me.txtCasaMuebleria.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCasaMuebleria.Location = New System.Drawing.Point(155, 148)
        Me.txtCasaMuebleria.Name = "txtCasaMuebleria"
        Me.txtCasaMuebleria.Size = New System.Drawing.Size(130, 22)
        Me.txtCasaMuebleria.TabIndex = 4
        Me.txtCasaMuebleria.Text = "0"
        '
        'lblCasaMuebleria
        '
        Me.lblCasaMuebleria.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCasaMuebleria.Location = New System.Drawing.Point(10, 151)
        Me.lblCasaMuebleria.Name = "lblCasaMuebleria"
        Me.lblCasaMuebleria.Size = New System.Drawing.Size(140, 20)
        Me.lblCasaMuebleria.TabIndex = 11
        Me.lblCasaMuebleria.Text = "Muebleria"
        '
        'txtCasaMantenimiento
        '
        Me.txtCasaMantenimiento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCasaMantenimiento.Location = New System.Drawing.Point(155, 118)
        Me.txtCasaMantenimiento.Name = "txtCasaMantenimiento"
        Me.txtCasaMantenimiento.Size = New System.Drawing.Size(130, 22)
        Me.txtCasaMantenimiento.TabIndex = 3
        Me.txtCasaMantenimiento.Text = "0"
        '
        'lblCasaMantenimiento
        '
        Me.lblCasaMantenimiento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCasaMantenimiento.Location = New System.Drawing.Point(10, 121)
        Me.lblCasaMantenimiento.Name = "lblCasaMantenimiento"
        Me.lblCasaMantenimiento.Size = New System.Drawing.Size(140, 20)
        Me.lblCasaMantenimiento.TabIndex = 10
        Me.lblCasaMantenimiento.Text = "Mantenimiento"
        '
        'txtCasaAlquiler
        '
        Me.txtCasaAlquiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCasaAlquiler.Location = New System.Drawing.Point(155, 88)
        Me.txtCasaAlquiler.Name = "txtCasaAlquiler"
        Me.txtCasaAlquiler.Size = New System.Drawing.Size(130, 22)
        Me.txtCasaAlquiler.TabIndex = 2
        Me.txtCasaAlquiler.Text = "0"
        '
        'lblCasaAlquiler
        '
        Me.lblCasaAlquiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCasaAlquiler.Location = New System.Drawing.Point(10, 91)
        Me.lblCasaAlquiler.Name = "lblCasaAlquiler"
        Me.lblCasaAlquiler.Size = New System.Drawing.Size(140, 20)
        Me.lblCasaAlquiler.TabIndex = 9
        Me.lblCasaAlquiler.Text = "Alquiler"
        '
        'txtCasaHipoteca2
        '
        Me.txtCasaHipoteca2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCasaHipoteca2.Location = New System.Drawing.Point(155, 58)
        Me.txtCasaHipoteca2.Name = "txtCasaHipoteca2"
        Me.txtCasaHipoteca2.Size = New System.Drawing.Size(130, 22)
        Me.txtCasaHipoteca2.TabIndex = 1
        Me.txtCasaHipoteca2.Text = "0"
        '
        'lblCasaHipoteca2
        '
        Me.lblCasaHipoteca2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCasaHipoteca2.Location = New System.Drawing.Point(10, 61)
        Me.lblCasaHipoteca2.Name = "lblCasaHipoteca2"
        Me.lblCasaHipoteca2.Size = New System.Drawing.Size(140, 20)
        Me.lblCasaHipoteca2.TabIndex = 8
        Me.lblCasaHipoteca2.Text = "Hipoteca 2"
        '
        'txtCasaHipoteca1
        '
        Me.txtCasaHipoteca1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCasaHipoteca1.Location = New System.Drawing.Point(155, 28)
        Me.txtCasaHipoteca1.Name = "txtCasaHipoteca1"
        Me.txtCasaHipoteca1.Size = New System.Drawing.Size(130, 22)
        Me.txtCasaHipoteca1.TabIndex = 0
        Me.txtCasaHipoteca1.Text = "0"
        '
        'lblCasaHipoteca1
        '
        Me.lblCasaHipoteca1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCasaHipoteca1.Location = New System.Drawing.Point(10, 31)
        Me.lblCasaHipoteca1.Name = "lblCasaHipoteca1"
        Me.lblCasaHipoteca1.Size = New System.Drawing.Size(140, 20)
        Me.lblCasaHipoteca1.TabIndex = 7
        Me.lblCasaHipoteca1.Text = "Hipoteca 1"
        '
        'gbAhorro
        '
        Me.gbAhorro.Controls.Add(Me.Panel2)
        Me.gbAhorro.Controls.Add(Me.txtAhorroOtro)
        Me.gbAhorro.Controls.Add(Me.lblAhorroOtro)
        Me.gbAhorro.Controls.Add(Me.txtAhorroArregloCasa)
        Me.gbAhorro.Controls.Add(Me.lblAhorroArregloCasa)
        Me.gbAhorro.Controls.Add(Me.txtAhorroAuto)
        Me.gbAhorro.Controls.Add(Me.lblAhorroAuto)
        Me.gbAhorro.Controls.Add(Me.txtAhorroCelebracion)
        Me.gbAhorro.Controls.Add(Me.lblAhorroCelebracion)
        Me.gbAhorro.Controls.Add(Me.txtAhorroFondoEmergencia)
        Me.gbAhorro.Controls.Add(Me.lblAhorroFondoEmergencia)
        Me.gbAhorro.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAhorro.Location = New System.Drawing.Point(320, 8)
        Me.gbAhorro.Name = "gbAhorro"
        Me.gbAhorro.Size = New System.Drawing.Size(300, 262)
        Me.gbAhorro.TabIndex = 1
        Me.gbAhorro.Text = "Ahorro"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtAhorroTotal)
        Me.Panel2.Controls.Add(Me.lblAhorroTotal)
        Me.Panel2.Location = New System.Drawing.Point(8, 218)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(284, 36)
        Me.Panel2.TabIndex = 5
        '
        'txtAhorroTotal
        '
        Me.txtAhorroTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtAhorroTotal.Name = "txtAhorroTotal"
        Me.txtAhorroTotal.ReadOnly = True
        Me.txtAhorroTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtAhorroTotal.TabIndex = 0
        Me.txtAhorroTotal.TabStop = False
        Me.txtAhorroTotal.Text = "0"
        '
        'lblAhorroTotal
        '
        Me.lblAhorroTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblAhorroTotal.Name = "lblAhorroTotal"
        Me.lblAhorroTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblAhorroTotal.TabIndex = 1
        Me.lblAhorroTotal.Text = "Total"
        '
        'txtAhorroOtro
        '
        Me.txtAhorroOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAhorroOtro.Location = New System.Drawing.Point(155, 148)
        Me.txtAhorroOtro.Name = "txtAhorroOtro"
        Me.txtAhorroOtro.Size = New System.Drawing.Size(130, 22)
        Me.txtAhorroOtro.TabIndex = 4
        Me.txtAhorroOtro.Text = "0"
        '
        'lblAhorroOtro
        '
        Me.lblAhorroOtro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAhorroOtro.Location = New System.Drawing.Point(10, 151)
        Me.lblAhorroOtro.Name = "lblAhorroOtro"
        Me.lblAhorroOtro.Size = New System.Drawing.Size(140, 20)
        Me.lblAhorroOtro.TabIndex = 10
        Me.lblAhorroOtro.Text = "Otro"
        '
        'txtAhorroArregloCasa
        '
        Me.txtAhorroArregloCasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAhorroArregloCasa.Location = New System.Drawing.Point(155, 118)
        Me.txtAhorroArregloCasa.Name = "txtAhorroArregloCasa"
        Me.txtAhorroArregloCasa.Size = New System.Drawing.Size(130, 22)
        Me.txtAhorroArregloCasa.TabIndex = 3
        Me.txtAhorroArregloCasa.Text = "0"
        '
        'lblAhorroArregloCasa
        '
        Me.lblAhorroArregloCasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAhorroArregloCasa.Location = New System.Drawing.Point(10, 121)
        Me.lblAhorroArregloCasa.Name = "lblAhorroArregloCasa"
        Me.lblAhorroArregloCasa.Size = New System.Drawing.Size(140, 20)
        Me.lblAhorroArregloCasa.TabIndex = 9
        Me.lblAhorroArregloCasa.Text = "Arreglo de Casa"
        '
        'txtAhorroAuto
        '
        Me.txtAhorroAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAhorroAuto.Location = New System.Drawing.Point(155, 88)
        Me.txtAhorroAuto.Name = "txtAhorroAuto"
        Me.txtAhorroAuto.Size = New System.Drawing.Size(130, 22)
        Me.txtAhorroAuto.TabIndex = 2
        Me.txtAhorroAuto.Text = "0"
        '
        'lblAhorroAuto
        '
        Me.lblAhorroAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAhorroAuto.Location = New System.Drawing.Point(10, 91)
        Me.lblAhorroAuto.Name = "lblAhorroAuto"
        Me.lblAhorroAuto.Size = New System.Drawing.Size(140, 20)
        Me.lblAhorroAuto.TabIndex = 8
        Me.lblAhorroAuto.Text = "Auto"
        '
        'txtAhorroCelebracion
        '
        Me.txtAhorroCelebracion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAhorroCelebracion.Location = New System.Drawing.Point(155, 58)
        Me.txtAhorroCelebracion.Name = "txtAhorroCelebracion"
        Me.txtAhorroCelebracion.Size = New System.Drawing.Size(130, 22)
        Me.txtAhorroCelebracion.TabIndex = 1
        Me.txtAhorroCelebracion.Text = "0"
        '
        'lblAhorroCelebracion
        '
        Me.lblAhorroCelebracion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAhorroCelebracion.Location = New System.Drawing.Point(10, 61)
        Me.lblAhorroCelebracion.Name = "lblAhorroCelebracion"
        Me.lblAhorroCelebracion.Size = New System.Drawing.Size(140, 20)
        Me.lblAhorroCelebracion.TabIndex = 7
        Me.lblAhorroCelebracion.Text = "Celebracion"
        '
        'txtAhorroFondoEmergencia
        '
        Me.txtAhorroFondoEmergencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAhorroFondoEmergencia.Location = New System.Drawing.Point(155, 28)
        Me.txtAhorroFondoEmergencia.Name = "txtAhorroFondoEmergencia"
        Me.txtAhorroFondoEmergencia.Size = New System.Drawing.Size(130, 22)
        Me.txtAhorroFondoEmergencia.TabIndex = 0
        Me.txtAhorroFondoEmergencia.Text = "0"
        '
        'lblAhorroFondoEmergencia
        '
        Me.lblAhorroFondoEmergencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAhorroFondoEmergencia.Location = New System.Drawing.Point(10, 31)
        Me.lblAhorroFondoEmergencia.Name = "lblAhorroFondoEmergencia"
        Me.lblAhorroFondoEmergencia.Size = New System.Drawing.Size(140, 20)
        Me.lblAhorroFondoEmergencia.TabIndex = 6
        Me.lblAhorroFondoEmergencia.Text = "Fondo de Emergencia"
        '
        'gbCaridad
        '
        Me.gbCaridad.Controls.Add(Me.Panel1)
        Me.gbCaridad.Controls.Add(Me.txtCaridadOtros)
        Me.gbCaridad.Controls.Add(Me.lblCaridadOtros)
        Me.gbCaridad.Controls.Add(Me.txtCaridadDiesmo)
        Me.gbCaridad.Controls.Add(Me.lblCaridadDiesmo)
        Me.gbCaridad.Controls.Add(Me.txtCaridadCaridad)
        Me.gbCaridad.Controls.Add(Me.lblCaridadCaridad)
        Me.gbCaridad.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbCaridad.Location = New System.Drawing.Point(10, 8)
        Me.gbCaridad.Name = "gbCaridad"
        Me.gbCaridad.Size = New System.Drawing.Size(300, 262)
        Me.gbCaridad.TabIndex = 0
        Me.gbCaridad.Text = "Caridad"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtCaridadTotal)
        Me.Panel1.Controls.Add(Me.lblCaridadTotal)
        Me.Panel1.Location = New System.Drawing.Point(8, 218)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 36)
        Me.Panel1.TabIndex = 3
        '
        'txtCaridadTotal
        '
        Me.txtCaridadTotal.Location = New System.Drawing.Point(146, 5)
        Me.txtCaridadTotal.Name = "txtCaridadTotal"
        Me.txtCaridadTotal.ReadOnly = True
        Me.txtCaridadTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtCaridadTotal.TabIndex = 0
        Me.txtCaridadTotal.TabStop = False
        Me.txtCaridadTotal.Text = "0"
        '
        'lblCaridadTotal
        '
        Me.lblCaridadTotal.Location = New System.Drawing.Point(4, 8)
        Me.lblCaridadTotal.Name = "lblCaridadTotal"
        Me.lblCaridadTotal.Size = New System.Drawing.Size(140, 20)
        Me.lblCaridadTotal.TabIndex = 1
        Me.lblCaridadTotal.Text = "Total"
        '
        'txtCaridadOtros
        '
        Me.txtCaridadOtros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaridadOtros.Location = New System.Drawing.Point(155, 88)
        Me.txtCaridadOtros.Name = "txtCaridadOtros"
        Me.txtCaridadOtros.Size = New System.Drawing.Size(130, 22)
        Me.txtCaridadOtros.TabIndex = 2
        Me.txtCaridadOtros.Text = "0"
        '
        'lblCaridadOtros
        '
        Me.lblCaridadOtros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaridadOtros.Location = New System.Drawing.Point(10, 91)
        Me.lblCaridadOtros.Name = "lblCaridadOtros"
        Me.lblCaridadOtros.Size = New System.Drawing.Size(140, 20)
        Me.lblCaridadOtros.TabIndex = 6
        Me.lblCaridadOtros.Text = "Otros"
        '
        'txtCaridadDiesmo
        '
        Me.txtCaridadDiesmo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaridadDiesmo.Location = New System.Drawing.Point(155, 58)
        Me.txtCaridadDiesmo.Name = "txtCaridadDiesmo"
        Me.txtCaridadDiesmo.Size = New System.Drawing.Size(130, 22)
        Me.txtCaridadDiesmo.TabIndex = 1
        Me.txtCaridadDiesmo.Text = "0"
        '
        'lblCaridadDiesmo
        '
        Me.lblCaridadDiesmo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaridadDiesmo.Location = New System.Drawing.Point(10, 61)
        Me.lblCaridadDiesmo.Name = "lblCaridadDiesmo"
        Me.lblCaridadDiesmo.Size = New System.Drawing.Size(140, 20)
        Me.lblCaridadDiesmo.TabIndex = 5
        Me.lblCaridadDiesmo.Text = "Diezmo"
        '
        'txtCaridadCaridad
        '
        Me.txtCaridadCaridad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaridadCaridad.Location = New System.Drawing.Point(155, 28)
        Me.txtCaridadCaridad.Name = "txtCaridadCaridad"
        Me.txtCaridadCaridad.Size = New System.Drawing.Size(130, 22)
        Me.txtCaridadCaridad.TabIndex = 0
        Me.txtCaridadCaridad.Text = "0"
        '
        'lblCaridadCaridad
        '
        Me.lblCaridadCaridad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaridadCaridad.Location = New System.Drawing.Point(10, 31)
        Me.lblCaridadCaridad.Name = "lblCaridadCaridad"
        Me.lblCaridadCaridad.Size = New System.Drawing.Size(140, 20)
        Me.lblCaridadCaridad.TabIndex = 4
        Me.lblCaridadCaridad.Text = "Caridad"
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(1250, 8)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series1.Legend = "Legend1"
        Series1.Name = "Presupuesto"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(590, 800)
        Me.Chart1.TabIndex = 12
        Me.Chart1.TabStop = False
        Me.Chart1.Text = "Chart1"
        '
        'pnlPresupBottom
        '
        Me.pnlPresupBottom.Controls.Add(Me.LinkLabel1)
        Me.pnlPresupBottom.Controls.Add(Me.picLogo)
        Me.pnlPresupBottom.Controls.Add(Me.picExit)
        Me.pnlPresupBottom.Controls.Add(Me.picSave)
        Me.pnlPresupBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlPresupBottom.Location = New System.Drawing.Point(0, 910)
        Me.pnlPresupBottom.Name = "pnlPresupBottom"
        Me.pnlPresupBottom.Size = New System.Drawing.Size(1860, 90)
        Me.pnlPresupBottom.TabIndex = 2
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(345, 37)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(170, 13)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.presupuesto-hogar.example"
        '
        'picLogo
        '
        Me.picLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLogo.Image = My.Resources.Resources.Logo
        Me.picLogo.Location = New System.Drawing.Point(110, 10)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(220, 70)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLogo.TabIndex = 1
        Me.picLogo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picLogo, "www.presupuesto-hogar.example")
        '
        'picExit
        '
        Me.picExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picExit.Image = My.Resources.Resources._exit
        Me.picExit.Location = New System.Drawing.Point(1770, 10)
        Me.picExit.Name = "picExit"
        Me.picExit.Size = New System.Drawing.Size(70, 70)
        Me.picExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picExit.TabIndex = 3
        Me.picExit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picExit, "Salir")
        '
        'picSave
        '
        Me.picSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picSave.Image = My.Resources.Resources.lapiz
        Me.picSave.Location = New System.Drawing.Point(20, 10)
        Me.picSave.Name = "picSave"
        Me.picSave.Size = New System.Drawing.Size(70, 70)
        Me.picSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSave.TabIndex = 0
        Me.picSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSave, "Grabar presupuesto")
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'frmPresupuesto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1860, 1000)
        Me.Controls.Add(Me.pnlPresup)
        Me.Controls.Add(Me.pnlPresupBottom)
        Me.Controls.Add(Me.pnlPresupTop)
        Me.Name = "frmPresupuesto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crear Presupuesto"
        Me.pnlPresupTop.ResumeLayout(False)
        Me.pnlPresupTop.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.picPointLeft2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picActualizar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPointLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPresup.ResumeLayout(False)
        Me.gbPersonal.ResumeLayout(False)
        Me.gbPersonal.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.gbEducacion.ResumeLayout(False)
        Me.gbEducacion.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.gbTarjetaDeuda.ResumeLayout(False)
        Me.gbTarjetaDeuda.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.gbSeguro.ResumeLayout(False)
        Me.gbSeguro.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.gbMedico.ResumeLayout(False)
        Me.gbMedico.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.gbRopa.ResumeLayout(False)
        Me.gbRopa.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.gbTransportacion.ResumeLayout(False)
        Me.gbTransportacion.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.gbUtilidades.ResumeLayout(False)
        Me.gbUtilidades.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.gbComida.ResumeLayout(False)
        Me.gbComida.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.gbCasa.ResumeLayout(False)
        Me.gbCasa.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.gbAhorro.ResumeLayout(False)
        Me.gbAhorro.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.gbCaridad.ResumeLayout(False)
        Me.gbCaridad.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPresupBottom.ResumeLayout(False)
        Me.pnlPresupBottom.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents pnlPresup As Panel
    Friend WithEvents gbCaridad As GroupBox
    Friend WithEvents txtCaridadOtros As TextBox
    Friend WithEvents lblCaridadOtros As Label
    Friend WithEvents txtCaridadCaridad As TextBox
    Friend WithEvents lblCaridadCaridad As Label
    Friend WithEvents txtCaridadDiesmo As TextBox
    Friend WithEvents lblCaridadDiesmo As Label
    Friend WithEvents pnlPresupBottom As Panel
    Friend WithEvents picExit As PictureBox
    Friend WithEvents gbAhorro As GroupBox
    Friend WithEvents txtAhorroAuto As TextBox
    Friend WithEvents lblAhorroAuto As Label
    Friend WithEvents txtAhorroCelebracion As TextBox
    Friend WithEvents lblAhorroCelebracion As Label
    Friend WithEvents txtAhorroFondoEmergencia As TextBox
    Friend WithEvents lblAhorroFondoEmergencia As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents txtAhorroArregloCasa As TextBox
    Friend WithEvents lblAhorroArregloCasa As Label
    Friend WithEvents txtAhorroOtro As TextBox
    Friend WithEvents lblAhorroOtro As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txtCaridadTotal As TextBox
    Friend WithEvents lblCaridadTotal As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents txtAhorroTotal As TextBox
    Friend WithEvents lblAhorroTotal As Label
    Friend WithEvents pnlPresupTop As Panel
    Friend WithEvents btnActualizar As Button
    Friend WithEvents txtRemanente As TextBox
    Friend WithEvents lblRemanente As Label
    Friend WithEvents txtPresupuestado As TextBox
    Friend WithEvents lblPresupuestado As Label
    Friend WithEvents txtIngreso As TextBox
    Friend WithEvents lblIngreso As Label
    Friend WithEvents picActualizar As PictureBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents gbCasa As GroupBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents txtCasaTotal As TextBox
    Friend WithEvents lblCasaTotal As Label
    Friend WithEvents txtCasaMuebleria As TextBox
    Friend WithEvents lblCasaMuebleria As Label
    Friend WithEvents txtCasaMantenimiento As TextBox
    Friend WithEvents lblCasaMantenimiento As Label
    Friend WithEvents txtCasaAlquiler As TextBox
    Friend WithEvents lblCasaAlquiler As Label
    Friend WithEvents txtCasaHipoteca2 As TextBox
    Friend WithEvents lblCasaHipoteca2 As Label
    Friend WithEvents txtCasaHipoteca1 As TextBox
    Friend WithEvents lblCasaHipoteca1 As Label
    Friend WithEvents txtCasaOtro As TextBox
    Friend WithEvents lblCasaOtro As Label
    Friend WithEvents gbComida As GroupBox
    Friend WithEvents txtComidaOtro As TextBox
    Friend WithEvents lblComidaOtro As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents txtComidaTotal As TextBox
    Friend WithEvents lblComidaTotal As Label
    Friend WithEvents txtComidaSalida As TextBox
    Friend WithEvents lblComidaSalida As Label
    Friend WithEvents txtComidaEscuela As TextBox
    Friend WithEvents lblComidaEscuela As Label
    Friend WithEvents txtComidaAlmuerzo As TextBox
    Friend WithEvents lblComidaAlmuerzo As Label
    Friend WithEvents txtComidaRestaurante As TextBox
    Friend WithEvents lblComidaRestaurante As Label
    Friend WithEvents txtComidaMercado As TextBox
    Friend WithEvents lblComidaMercado As Label
    Friend WithEvents gbUtilidades As GroupBox
    Friend WithEvents txtUtilidadOtros As TextBox
    Friend WithEvents lblUtilidadOtros As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents txtUtilidadTotal As TextBox
    Friend WithEvents lblUtilidadTotal As Label
    Friend WithEvents txtUtilidadWifi As TextBox
    Friend WithEvents lblUtilidadWifi As Label
    Friend WithEvents txtUtilidadCelular As TextBox
    Friend WithEvents lblUtilidadCelular As Label
    Friend WithEvents txtUtilidadAgua As TextBox
    Friend WithEvents lblUtilidadAgua As Label
    Friend WithEvents txtUtilidadGas As TextBox
    Friend WithEvents lblUtilidadGas As Label
    Friend WithEvents txtUtilidadElectricidad As TextBox
    Friend WithEvents lblUtilidadElectricidad As Label
    Friend WithEvents gbTransportacion As GroupBox
    Friend WithEvents txtTransportOtro As TextBox
    Friend WithEvents lblTransportOtro As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents txtTransportTotal As TextBox
    Friend WithEvents lblTransportTotal As Label
    Friend WithEvents txtTransportTaxi As TextBox
    Friend WithEvents lblTransportTaxi As Label
    Friend WithEvents txtTraportLavado As TextBox
    Friend WithEvents lblTransportLavado As Label
    Friend WithEvents txtTransportPeaje As TextBox
    Friend WithEvents lblTransportPeaje As Label
    Friend WithEvents txtTransportMant As TextBox
    Friend WithEvents lblTransportMant As Label
    Friend WithEvents txtTransportGasolina As TextBox
    Friend WithEvents lblTransportGasolina As Label
    Friend WithEvents gbRopa As GroupBox
    Friend WithEvents txtRopaOtros As TextBox
    Friend WithEvents lblRopaOtros As Label
    Friend WithEvents Panel9 As Panel
    Friend WithEvents txtRopaTotal As TextBox
    Friend WithEvents lblRopaTotal As Label
    Friend WithEvents txtRopaEscuela As TextBox
    Friend WithEvents lblRopaEscuela As Label
    Friend WithEvents txtRopaTrabajo As TextBox
    Friend WithEvents lblRopaTrabajo As Label
    Friend WithEvents txtRopaHijos As TextBox
    Friend WithEvents lblRopaHijos As Label
    Friend WithEvents txtRopaInternet As TextBox
    Friend WithEvents lblRopaInternet As Label
    Friend WithEvents TxtRopaTienda As TextBox
    Friend WithEvents lblRopaTienda As Label
    Friend WithEvents gbPersonal As GroupBox
    Friend WithEvents txtPersonalOtro As TextBox
    Friend WithEvents lblPersonalOtro As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents txtPersonalTotal As TextBox
    Friend WithEvents lblPersonalTotal As Label
    Friend WithEvents txtPersonalMascota As TextBox
    Friend WithEvents lblPersonaMacota As Label
    Friend WithEvents txtPersonalMisc As TextBox
    Friend WithEvents lblPeronalMisc As Label
    Friend WithEvents txtPersonalViaje As TextBox
    Friend WithEvents lblPeronalViaje As Label
    Friend WithEvents txtPersonalRegalo As TextBox
    Friend WithEvents lblPersonalRegalo As Label
    Friend WithEvents txtPersonalPension As TextBox
    Friend WithEvents lblPersonalPension As Label
    Friend WithEvents gbEducacion As GroupBox
    Friend WithEvents txtEducacionOtro As TextBox
    Friend WithEvents lblEducacionOtro As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents txtEducacionTotal As TextBox
    Friend WithEvents lblEducacionTotal As Label
    Friend WithEvents txtEducacionViaje As TextBox
    Friend WithEvents lblEducacionViaje As Label
    Friend WithEvents txtEducacionCuido As TextBox
    Friend WithEvents lblEducacionCuido As Label
    Friend WithEvents txtEducacionLibro As TextBox
    Friend WithEvents lblEducacionLibro As Label
    Friend WithEvents txtEducacionMerienda As TextBox
    Friend WithEvents lblEducacionMerienda As Label
    Friend WithEvents txtEducacionMatricula As TextBox
    Friend WithEvents lblEducacionMatricula As Label
    Friend WithEvents gbTarjetaDeuda As GroupBox
    Friend WithEvents txtTarjetaOtro As TextBox
    Friend WithEvents lblTarjetaOtro As Label
    Friend WithEvents Panel12 As Panel
    Friend WithEvents txtTarjetaTotal As TextBox
    Friend WithEvents lblTarjetaTotal As Label
    Friend WithEvents txtTarjetaPrestamo2 As TextBox
    Friend WithEvents lblTarjetaPrestamo2 As Label
    Friend WithEvents txtTarjetaPrestamo1 As TextBox
    Friend WithEvents lblTarjetaPrestamo1 As Label
    Friend WithEvents txtTarjetaTarjeta3 As TextBox
    Friend WithEvents lblTarjetaTarjeta3 As Label
    Friend WithEvents txtTarjetaTarjeta2 As TextBox
    Friend WithEvents lblTarjetaTarjeta2 As Label
    Friend WithEvents txtTarjetaTarjeta1 As TextBox
    Friend WithEvents lblTarjetaTarjeta1 As Label
    Friend WithEvents gbSeguro As GroupBox
    Friend WithEvents txtSeguroOtro As TextBox
    Friend WithEvents lblSeguroOtro As Label
    Friend WithEvents Panel11 As Panel
    Friend WithEvents txtSeguroTotal As TextBox
    Friend WithEvents lblSeguroTotal As Label
    Friend WithEvents txtSeguroCancer As TextBox
    Friend WithEvents lblSeguroCancer As Label
    Friend WithEvents txtSeguroAuto As TextBox
    Friend WithEvents lblSeguroAuto As Label
    Friend WithEvents txtSeguroHogar As TextBox
    Friend WithEvents lblSeguroHogar As Label
    Friend WithEvents txtSeguroSalud As TextBox
    Friend WithEvents lblSeguroSalud As Label
    Friend WithEvents txtSeguroVida As TextBox
    Friend WithEvents lblSeguroVida As Label
    Friend WithEvents gbMedico As GroupBox
    Friend WithEvents txtSaludOtro As TextBox
    Friend WithEvents lblSaludOtro As Label
    Friend WithEvents Panel10 As Panel
    Friend WithEvents txtSaludTotal As TextBox
    Friend WithEvents lblSaludTotal As Label
    Friend WithEvents txtSaludMedicina As TextBox
    Friend WithEvents lblSaludVitamina As Label
    Friend WithEvents txtSaludGimnasio As TextBox
    Friend WithEvents lblSaludGimnasio As Label
    Friend WithEvents txtSaludLaboratorio As TextBox
    Friend WithEvents lblSaludLaboratorio As Label
    Friend WithEvents txtSaludDoctor As TextBox
    Friend WithEvents lblSaludDoctor As Label
    Friend WithEvents txtSaludMedicamento As TextBox
    Friend WithEvents lblSaludMedicamento As Label
    Friend WithEvents picSave As PictureBox
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents picPointLeft As PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents picPointLeft2 As PictureBox
    Friend WithEvents picLogo As PictureBox
End Class
