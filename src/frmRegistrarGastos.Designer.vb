<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmRegistrarGastos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegistrarGastos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.picGastos = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblGastosDe = New System.Windows.Forms.Label()
        Me.cbMes = New System.Windows.Forms.ComboBox()
        Me.lblMesDeGastos = New System.Windows.Forms.Label()
        Me.txtCantidad = New System.Windows.Forms.TextBox()
        Me.picBorrar = New System.Windows.Forms.PictureBox()
        Me.lblRemanente = New System.Windows.Forms.Label()
        Me.txtRemanente = New System.Windows.Forms.TextBox()
        Me.picRegistro = New System.Windows.Forms.PictureBox()
        Me.lblPresupuestado = New System.Windows.Forms.Label()
        Me.txtPresupuestado = New System.Windows.Forms.TextBox()
        Me.lblCantidad = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSubCategoria = New System.Windows.Forms.Label()
        Me.lblCategoria = New System.Windows.Forms.Label()
        Me.lblFechaPago = New System.Windows.Forms.Label()
        Me.cbSubCategoria = New System.Windows.Forms.ComboBox()
        Me.txtDescripcion = New System.Windows.Forms.TextBox()
        Me.cbCategoria = New System.Windows.Forms.ComboBox()
        Me.dtFecha = New System.Windows.Forms.DateTimePicker()
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.picExit = New System.Windows.Forms.PictureBox()
        Me.pnlMiddle = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.VGastosBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.VGastosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.VGastosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlTop.SuspendLayout()
        CType(Me.picGastos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBorrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRegistro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMiddle.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGastosBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGastosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGastosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.pnlTop.Controls.Add(Me.picGastos)
        Me.pnlTop.Controls.Add(Me.Label2)
        Me.pnlTop.Controls.Add(Me.lblGastosDe)
        Me.pnlTop.Controls.Add(Me.cbMes)
        Me.pnlTop.Controls.Add(Me.lblMesDeGastos)
        Me.pnlTop.Controls.Add(Me.txtCantidad)
        Me.pnlTop.Controls.Add(Me.picBorrar)
        Me.pnlTop.Controls.Add(Me.lblRemanente)
        Me.pnlTop.Controls.Add(Me.txtRemanente)
        Me.pnlTop.Controls.Add(Me.picRegistro)
        Me.pnlTop.Controls.Add(Me.lblPresupuestado)
        Me.pnlTop.Controls.Add(Me.txtPresupuestado)
        Me.pnlTop.Controls.Add(Me.lblCantidad)
        Me.pnlTop.Controls.Add(Me.Label1)
        Me.pnlTop.Controls.Add(Me.lblSubCategoria)
        Me.pnlTop.Controls.Add(Me.lblCategoria)
        Me.pnlTop.Controls.Add(Me.lblFechaPago)
        Me.pnlTop.Controls.Add(Me.cbSubCategoria)
        Me.pnlTop.Controls.Add(Me.txtDescripcion)
        Me.pnlTop.Controls.Add(Me.cbCategoria)
        Me.pnlTop.Controls.Add(Me.dtFecha)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1726, 435)
        Me.pnlTop.TabIndex = 0
        '
        'picGastos
        '
        Me.picGastos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGastos.Image = CType(resources.GetObject("picGastos.Image"), System.Drawing.Image)
        Me.picGastos.Location = New System.Drawing.Point(40, 12)
        Me.picGastos.Name = "picGastos"
        Me.picGastos.Size = New System.Drawing.Size(142, 132)
        Me.picGastos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picGastos.TabIndex = 18
        Me.picGastos.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picGastos, "Forma para registrar gastos")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(189, 59)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Gastos"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGastosDe
        '
        Me.lblGastosDe.Font = New System.Drawing.Font("MV Boli", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGastosDe.ForeColor = System.Drawing.Color.White
        Me.lblGastosDe.Location = New System.Drawing.Point(3, 9)
        Me.lblGastosDe.Name = "lblGastosDe"
        Me.lblGastosDe.Size = New System.Drawing.Size(1698, 97)
        Me.lblGastosDe.TabIndex = 16
        Me.lblGastosDe.Text = "Gastos de Septiembre"
        Me.lblGastosDe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbMes
        '
        Me.cbMes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMes.FormattingEnabled = True
        Me.cbMes.Location = New System.Drawing.Point(855, 134)
        Me.cbMes.Name = "cbMes"
        Me.cbMes.Size = New System.Drawing.Size(218, 37)
        Me.cbMes.TabIndex = 15
        '
        'lblMesDeGastos
        '
        Me.lblMesDeGastos.AutoSize = True
        Me.lblMesDeGastos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMesDeGastos.ForeColor = System.Drawing.Color.Yellow
        Me.lblMesDeGastos.Location = New System.Drawing.Point(650, 140)
        Me.lblMesDeGastos.Name = "lblMesDeGastos"
        Me.lblMesDeGastos.Size = New System.Drawing.Size(180, 25)
        Me.lblMesDeGastos.TabIndex = 14
        Me.lblMesDeGastos.Text = "Ver Gastos Previos"
        '
        'txtCantidad
        '
        Me.txtCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad.Location = New System.Drawing.Point(855, 389)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(252, 35)
        Me.txtCantidad.TabIndex = 6
        '
        'picBorrar
        '
        Me.picBorrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBorrar.Image = My.Resources.Resources.papelera
        Me.picBorrar.Location = New System.Drawing.Point(1586, 288)
        Me.picBorrar.Name = "picBorrar"
        Me.picBorrar.Size = New System.Drawing.Size(142, 149)
        Me.picBorrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBorrar.TabIndex = 11
        Me.picBorrar.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picBorrar, "Remover la transaccion de gasto")
        '
        'lblRemanente
        '
        Me.lblRemanente.AutoSize = True
        Me.lblRemanente.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemanente.ForeColor = System.Drawing.Color.White
        Me.lblRemanente.Location = New System.Drawing.Point(580, 362)
        Me.lblRemanente.Name = "lblRemanente"
        Me.lblRemanente.Size = New System.Drawing.Size(112, 25)
        Me.lblRemanente.TabIndex = 13
        Me.lblRemanente.Text = "Remanente"
        '
        'txtRemanente
        '
        Me.txtRemanente.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtRemanente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemanente.Location = New System.Drawing.Point(584, 389)
        Me.txtRemanente.Name = "txtRemanente"
        Me.txtRemanente.ReadOnly = True
        Me.txtRemanente.Size = New System.Drawing.Size(252, 35)
        Me.txtRemanente.TabIndex = 5
        '
        'picRegistro
        '
        Me.picRegistro.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRegistro.Image = My.Resources.Resources.lapiz
        Me.picRegistro.Location = New System.Drawing.Point(1419, 288)
        Me.picRegistro.Name = "picRegistro"
        Me.picRegistro.Size = New System.Drawing.Size(142, 149)
        Me.picRegistro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRegistro.TabIndex = 9
        Me.picRegistro.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRegistro, "Registrar el pago")
        '
        'lblPresupuestado
        '
        Me.lblPresupuestado.AutoSize = True
        Me.lblPresupuestado.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresupuestado.ForeColor = System.Drawing.Color.White
        Me.lblPresupuestado.Location = New System.Drawing.Point(310, 362)
        Me.lblPresupuestado.Name = "lblPresupuestado"
        Me.lblPresupuestado.Size = New System.Drawing.Size(144, 25)
        Me.lblPresupuestado.TabIndex = 11
        Me.lblPresupuestado.Text = "Presupuestado"
        '
        'txtPresupuestado
        '
        Me.txtPresupuestado.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.txtPresupuestado.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPresupuestado.Location = New System.Drawing.Point(314, 389)
        Me.txtPresupuestado.Name = "txtPresupuestado"
        Me.txtPresupuestado.ReadOnly = True
        Me.txtPresupuestado.Size = New System.Drawing.Size(252, 35)
        Me.txtPresupuestado.TabIndex = 4
        '
        'lblCantidad
        '
        Me.lblCantidad.AutoSize = True
        Me.lblCantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidad.ForeColor = System.Drawing.Color.White
        Me.lblCantidad.Location = New System.Drawing.Point(850, 362)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Size = New System.Drawing.Size(91, 25)
        Me.lblCantidad.TabIndex = 8
        Me.lblCantidad.Text = "Cantidad"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(584, 286)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 25)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Sub-Categoria"
        '
        'lblSubCategoria
        '
        Me.lblSubCategoria.AutoSize = True
        Me.lblSubCategoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubCategoria.ForeColor = System.Drawing.Color.White
        Me.lblSubCategoria.Location = New System.Drawing.Point(850, 286)
        Me.lblSubCategoria.Name = "lblSubCategoria"
        Me.lblSubCategoria.Size = New System.Drawing.Size(114, 25)
        Me.lblSubCategoria.TabIndex = 6
        Me.lblSubCategoria.Text = "Descripcion"
        '
        'lblCategoria
        '
        Me.lblCategoria.AutoSize = True
        Me.lblCategoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategoria.ForeColor = System.Drawing.Color.White
        Me.lblCategoria.Location = New System.Drawing.Point(314, 286)
        Me.lblCategoria.Name = "lblCategoria"
        Me.lblCategoria.Size = New System.Drawing.Size(97, 25)
        Me.lblCategoria.TabIndex = 5
        Me.lblCategoria.Text = "Categoria"
        '
        'lblFechaPago
        '
        Me.lblFechaPago.AutoSize = True
        Me.lblFechaPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFechaPago.ForeColor = System.Drawing.Color.White
        Me.lblFechaPago.Location = New System.Drawing.Point(45, 286)
        Me.lblFechaPago.Name = "lblFechaPago"
        Me.lblFechaPago.Size = New System.Drawing.Size(149, 25)
        Me.lblFechaPago.TabIndex = 4
        Me.lblFechaPago.Text = "Fecha del Pago"
        '
        'cbSubCategoria
        '
        Me.cbSubCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbSubCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSubCategoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSubCategoria.FormattingEnabled = True
        Me.cbSubCategoria.Location = New System.Drawing.Point(584, 312)
        Me.cbSubCategoria.Name = "cbSubCategoria"
        Me.cbSubCategoria.Size = New System.Drawing.Size(252, 37)
        Me.cbSubCategoria.TabIndex = 2
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Location = New System.Drawing.Point(855, 314)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(542, 35)
        Me.txtDescripcion.TabIndex = 3
        '
        'cbCategoria
        '
        Me.cbCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCategoria.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategoria.FormattingEnabled = True
        Me.cbCategoria.Location = New System.Drawing.Point(314, 312)
        Me.cbCategoria.Name = "cbCategoria"
        Me.cbCategoria.Size = New System.Drawing.Size(252, 37)
        Me.cbCategoria.TabIndex = 1
        '
        'dtFecha
        '
        Me.dtFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFecha.Location = New System.Drawing.Point(40, 314)
        Me.dtFecha.MaxDate = New Date(2030, 12, 31, 0, 0, 0, 0)
        Me.dtFecha.MinDate = New Date(2020, 1, 1, 0, 0, 0, 0)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Size = New System.Drawing.Size(254, 35)
        Me.dtFecha.TabIndex = 0
        Me.dtFecha.Value = New Date(2022, 8, 21, 0, 0, 0, 0)
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.pnlBottom.Controls.Add(Me.picLogo)
        Me.pnlBottom.Controls.Add(Me.picExit)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 780)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1726, 202)
        Me.pnlBottom.TabIndex = 1
        '
        'picLogo
        '
        Me.picLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picLogo.Image = My.Resources.Resources.Logo
        Me.picLogo.Location = New System.Drawing.Point(40, 25)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(460, 149)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLogo.TabIndex = 12
        Me.picLogo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picLogo, "www.budgetapp.example")
        '
        'picExit
        '
        Me.picExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picExit.Image = My.Resources.Resources._exit
        Me.picExit.Location = New System.Drawing.Point(1492, 35)
        Me.picExit.Name = "picExit"
        Me.picExit.Size = New System.Drawing.Size(160, 154)
        Me.picExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picExit.TabIndex = 10
        Me.picExit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picExit, "Oprima para cerrar la ventana de Pago")
        '
        'pnlMiddle
        '
        Me.pnlMiddle.Controls.Add(Me.DataGridView1)
        Me.pnlMiddle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMiddle.Location = New System.Drawing.Point(0, 435)
        Me.pnlMiddle.Name = "pnlMiddle"
        Me.pnlMiddle.Size = New System.Drawing.Size(1726, 345)
        Me.pnlMiddle.TabIndex = 2
        '
        'DataGridView1
        '
        ' Sized by header: Mono's grid fails to bind rows while it sizes its columns by their cells.
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersHeight = 40
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersWidth = 62
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        ' Rows and headers tall enough for the 16 pt text: Mono draws no text in a cell that is lower.
        Me.DataGridView1.RowTemplate.Height = 40
        Me.DataGridView1.RowTemplate.ReadOnly = True
        Me.DataGridView1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1726, 345)
        Me.DataGridView1.TabIndex = 0
        '
        'VGastosBindingSource2
        '
        '
        'VGastosBindingSource1
        '
        '
        'VGastosBindingSource
        '
        '
        'frmRegistrarGastos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1726, 982)
        Me.Controls.Add(Me.pnlMiddle)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmRegistrarGastos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registrar Gastos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.picGastos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBorrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRegistro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddle.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGastosBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGastosBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGastosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTop As Panel
    Friend WithEvents pnlBottom As Panel
    Friend WithEvents pnlMiddle As Panel
    Friend WithEvents dtFecha As DateTimePicker
    Friend WithEvents cbCategoria As ComboBox
    Friend WithEvents txtDescripcion As TextBox
    Friend WithEvents cbSubCategoria As ComboBox
    Friend WithEvents lblFechaPago As Label
    Friend WithEvents lblCategoria As Label
    Friend WithEvents lblCantidad As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblSubCategoria As Label
    Friend WithEvents picRegistro As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents picExit As PictureBox
    Friend WithEvents txtCantidad As TextBox
    Friend WithEvents lblRemanente As Label
    Friend WithEvents txtRemanente As TextBox
    Friend WithEvents lblPresupuestado As Label
    Friend WithEvents txtPresupuestado As TextBox
    Friend WithEvents VGastosBindingSource As BindingSource
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents VGastosBindingSource1 As BindingSource
    Friend WithEvents VGastosBindingSource2 As BindingSource
    Friend WithEvents picBorrar As PictureBox
    Friend WithEvents picLogo As PictureBox
    Friend WithEvents lblMesDeGastos As Label
    Friend WithEvents lblGastosDe As Label
    Friend WithEvents cbMes As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents picGastos As PictureBox
End Class
