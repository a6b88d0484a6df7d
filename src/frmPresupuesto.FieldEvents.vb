' Turns the form's expense boxes into running totals as the user moves between them. Each box
' turns yellow when it gains focus, and when it loses focus its group's Sum routine recomputes
' that group's total, the overall budgeted figure and what is left of the income, then redraws the
' chart. Sum_Personal shows the pattern: the group total is rebuilt from every box on each call,
' so boxes can be edited in any order. The budget panel opens only through btnActualizar_Click, or
' the picActualizar picture that forwards to it, once the income is above zero. All amounts live
' as text in the controls, written with FormatCurrency and read back with CDec, so the controls
' themselves are the state every handler shares.
Partial Public Class frmPresupuesto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Txt is the box that just lost focus. Txt is what gets reformatted and recoloured, while the
    ''' sum is always taken over the whole personal group.
    ''' </summary>
    Private Sub Sum_Personal(ByRef Txt As TextBox)
        ' The personal group's six boxes. The order only sets the order of the running sum. A box
        ' must be listed here to count toward txtPersonalTotal.
        Dim TxtBox() As Control = {txtPersonalPension, txtPersonalRegalo, txtPersonalViaje, _
        txtPersonalMisc, txtPersonalMascota, txtPersonalOtro}

        ' Restarts the group total so each call rebuilds it from all six boxes instead of adding
        ' the edited box onto an old total. The integer is stored as the text 0.
        txtPersonalTotal.Text = 0

        ' Example: boxes holding 100, 50, abc and three zeros give totals of 100, then 150; the
        ' abc box fails and the total stays 150 through the last three passes.
        For i As Integer = 0 To TxtBox.Length - 1
            Try
                ' CDec reads both the running total and the box. That includes text that
                ' FormatCurrency wrote on an earlier call, which is what lets already-formatted
                ' amounts be summed again.
                txtPersonalTotal.Text = CDec(txtPersonalTotal.Text) + CDec(TxtBox(i).Text)
                ' Txt is reformatted and set white on every pass that succeeds, not only on the
                ' pass for its own box. So after the loop it normally shows currency and has lost
                ' the yellow given by its GotFocus handler.
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception
                ' A box that CDec cannot read adds nothing and is reset to zero, and the total
                ' keeps its value so far.
                txtPersonalTotal.Text = CDec(txtPersonalTotal.Text) + 0
                ' Two failures end up here. If IsNumeric accepts the box's text, the box was read
                ' and its amount already added, so the throw came from formatting Txt, and Txt is
                ' the one set to zero. Otherwise the box itself is zeroed, so later calls add it
                ' as zero.
                If IsNumeric(TxtBox(i).Text) Then Txt.Text = FormatCurrency(0.0) Else TxtBox(i).Text = FormatCurrency(0.0)
            End Try
        Next i

        ' The budgeted figure is the sum of twelve category totals, each written by its own Sum
        ' routine. Every one must hold text CDec can read. Nothing here catches a failure, so one
        ' unreadable total stops the method before the remainder and the chart are updated.
        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) _
        + CDec(txtAhorroTotal.Text) + CDec(txtCasaTotal.Text) + CDec(txtComidaTotal.Text) _
        + CDec(txtUtilidadTotal.Text) + CDec(txtTransportTotal.Text) _
        + CDec(txtRopaTotal.Text) + CDec(txtSaludTotal.Text) + CDec(txtSeguroTotal.Text) _
        + CDec(txtTarjetaTotal.Text) + CDec(txtEducacionTotal.Text) _
        + CDec(txtPersonalTotal.Text))

        ' Remainder is income minus budget. For example, an income of 2,000 against a budget of
        ' 1,750 shows 250, and a budget above income gives a negative amount.
        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))
        ' The chart is redrawn last so it sees the totals just written above.
        UpdateChart()
    End Sub

    ''' <summary>
    ''' Opens the budget panel for a positive income and shows the first remainder.
    ''' picActualizar_Click also calls this handler, so both controls share one path.
    ''' </summary>
    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) _
    Handles btnActualizar.Click
        ' Any exception in this block is swallowed with no message. Unreadable income throws at
        ' the first CDec and nothing changes. An unreadable txtPresupuestado throws after the
        ' panel is shown, leaving the income unformatted, the timer running and the chart not
        ' redrawn.
        Try
            ' Zero, which txtIngreso_LostFocus writes back for bad input, does not pass this test
            ' and goes to the message instead.
            If CDec(txtIngreso.Text) > 0 Then
                ' The panel is both enabled and made visible, so its boxes can take focus and
                ' receive Leave and LostFocus events only after this point.
                pnlPresup.Enabled = True
                pnlPresup.Visible = True
                ' The remainder is taken from the income text before the next line reformats it.
                ' CDec accepts either form.
                txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))
                txtIngreso.Text = FormatCurrency(txtIngreso.Text)
                ' Focus moves into the first charity box, whose GotFocus handler turns it yellow.
                txtCaridadDiesmo.Select()
                ' Timer1 is stopped and both picPointLeft pictures are hidden together in the same
                ' step.
                Timer1.Enabled = False
                picPointLeft.Visible = False
                picPointLeft2.Visible = False
                ' Redraws the chart with the income and totals as they stand when the panel opens.
                UpdateChart()
            Else
                ' The message is shown and focus returns to the income box, so the panel stays
                ' closed until a positive amount is entered.
                MsgBox("Debe registrar un ingreso antes de continuar.", MsgBoxStyle.Critical, "Error: Ingreso Invalido")
                txtIngreso.Select()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The charity boxes use Leave rather than LostFocus. Each handler passes its own box so
    ''' Sum_Caridad knows which box to reformat.
    ''' </summary>
    Private Sub txtDiesmo_Leave(sender As Object, e As EventArgs) Handles txtCaridadDiesmo.Leave
        Sum_Caridad(txtCaridadDiesmo)
    End Sub

    Private Sub txtCaridad_Leave(sender As Object, e As EventArgs) Handles txtCaridadCaridad.Leave
        Sum_Caridad(txtCaridadCaridad)
    End Sub

    Private Sub txtOtros_Leave(sender As Object, e As EventArgs) Handles txtCaridadOtros.Leave
        Sum_Caridad(txtCaridadOtros)
    End Sub

    ''' <summary>
    ''' Yellow marks the box being edited. The Sum routine that runs when the box is left sets it
    ''' back to white, as Sum_Personal does for its boxes.
    ''' </summary>
    Private Sub txtDiesmo_GotFocus(sender As Object, e As EventArgs) Handles txtCaridadDiesmo.GotFocus
        txtCaridadDiesmo.BackColor = Color.Yellow
    End Sub

    Private Sub txtCaridad_GotFocus(sender As Object, e As EventArgs) Handles txtCaridadCaridad.GotFocus
        txtCaridadCaridad.BackColor = Color.Yellow
    End Sub

    Private Sub txtOtros_GotFocus(sender As Object, e As EventArgs) Handles txtCaridadOtros.GotFocus
        txtCaridadOtros.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Checks the income box on its own, apart from the Sum routines, because the income feeds
    ''' every remainder calculation.
    ''' </summary>
    Private Sub txtIngreso_LostFocus(sender As Object, e As EventArgs) Handles txtIngreso.LostFocus
        ' IsNumeric is used so that currency text produced by FormatCurrency still counts as valid
        ' when the box is left again.
        If Not IsNumeric(txtIngreso.Text) Then
            MsgBox("No se registro un valor numerico valido. Verifique la informacion e intente nuevamente", MsgBoxStyle.Critical, "Error: Valor Invalido")
            ' Bad input becomes zero in currency form. That keeps the text readable by CDec
            ' elsewhere, but the positive check in btnActualizar_Click still blocks it.
            txtIngreso.Text = FormatCurrency(0.0)
            ' Select puts focus back in the box. It stays yellow because white is only set on the
            ' valid branch.
            txtIngreso.Select()
        Else
            txtIngreso.BackColor = Color.White
        End If
    End Sub

    Private Sub txtIngreso_GotFocus(sender As Object, e As EventArgs) Handles txtIngreso.GotFocus
        txtIngreso.BackColor = Color.Yellow
    End Sub

    Private Sub picExit_Click(sender As Object, e As EventArgs) Handles picExit.Click
        ' Nothing happens unless the user answers Yes.
        If MsgBox("Desea salir del Presupuesto?", MsgBoxStyle.YesNo, "Terminar Presupuesto?") = MsgBoxResult.Yes Then
            Me.Close()
            ' Dispose follows Close on the same instance, so nothing on the form should be touched
            ' after this call.
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Savings boxes are highlighted on focus the same way the other groups are.
    ''' </summary>
    Private Sub txtAhorroFondoEmergencia_GotFocus(sender As Object, e As EventArgs) Handles txtAhorroFondoEmergencia.GotFocus
        txtAhorroFondoEmergencia.BackColor = Color.Yellow
    End Sub

    Private Sub txtAhorroCelebracion_GotFocus(sender As Object, e As EventArgs) Handles txtAhorroCelebracion.GotFocus
        txtAhorroCelebracion.BackColor = Color.Yellow
    End Sub

    Private Sub txtAhorroAuto_GotFocus(sender As Object, e As EventArgs) Handles txtAhorroAuto.GotFocus
        txtAhorroAuto.BackColor = Color.Yellow
    End Sub

    Private Sub txtAhorroArregloCasa_GotFocus(sender As Object, e As EventArgs) Handles txtAhorroArregloCasa.GotFocus
        txtAhorroArregloCasa.BackColor = Color.Yellow
    End Sub

    Private Sub txtAhorroOtro_GotFocus(sender As Object, e As EventArgs) Handles txtAhorroOtro.GotFocus
        txtAhorroOtro.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Each savings box passes itself to Sum_Ahorro, which recomputes that group when the box is
    ''' left.
    ''' </summary>
    Private Sub txtAhorroFondoEmergencia_LostFocus(sender As Object, e As EventArgs) Handles txtAhorroFondoEmergencia.LostFocus
        Sum_Ahorro(txtAhorroFondoEmergencia)
    End Sub

    Private Sub txtAhorroCelebracion_LostFocus(sender As Object, e As EventArgs) Handles txtAhorroCelebracion.LostFocus
        Sum_Ahorro(txtAhorroCelebracion)
    End Sub

    Private Sub txtAhorroAuto_LostFocus(sender As Object, e As EventArgs) Handles txtAhorroAuto.LostFocus
        Sum_Ahorro(txtAhorroAuto)
    End Sub

    Private Sub txtAhorroArregloCasa_LostFocus(sender As Object, e As EventArgs) Handles txtAhorroArregloCasa.LostFocus
        Sum_Ahorro(txtAhorroArregloCasa)
    End Sub

    Private Sub txtAhorroOtro_LostFocus(sender As Object, e As EventArgs) Handles txtAhorroOtro.LostFocus
        Sum_Ahorro(txtAhorroOtro)
    End Sub

    ''' <summary>
    ''' Forwards the same sender and arguments, so clicking the picture behaves exactly like
    ''' clicking the button.
    ''' </summary>
    Private Sub picActualizar_Click(sender As Object, e As EventArgs) Handles picActualizar.Click
        btnActualizar_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Housing boxes are highlighted on focus.
    ''' </summary>
    Private Sub txtCasaHipoteca1_GotFocus(sender As Object, e As EventArgs) Handles txtCasaHipoteca1.GotFocus
        txtCasaHipoteca1.BackColor = Color.Yellow
    End Sub

    Private Sub txtCasaHipoteca2_GotFocus(sender As Object, e As EventArgs) Handles txtCasaHipoteca2.GotFocus
        txtCasaHipoteca2.BackColor = Color.Yellow
    End Sub

    Private Sub txtCasaAlquiler_GotFocus(sender As Object, e As EventArgs) Handles txtCasaAlquiler.GotFocus
        txtCasaAlquiler.BackColor = Color.Yellow
    End Sub

    Private Sub txtCasaMantenimiento_GotFocus(sender As Object, e As EventArgs) Handles txtCasaMantenimiento.GotFocus
        txtCasaMantenimiento.BackColor = Color.Yellow
    End Sub

    Private Sub txtCasaMuebleria_GotFocus(sender As Object, e As EventArgs) Handles txtCasaMuebleria.GotFocus
        txtCasaMuebleria.BackColor = Color.Yellow
    End Sub

    Private Sub txtCasaOtro_GotFocus(sender As Object, e As EventArgs) Handles txtCasaOtro.GotFocus
        txtCasaOtro.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Each housing box passes itself to Sum_Casa when it loses focus.
    ''' </summary>
    Private Sub txtCasaHipoteca1_LostFocus(sender As Object, e As EventArgs) Handles txtCasaHipoteca1.LostFocus
        Sum_Casa(txtCasaHipoteca1)
    End Sub

    Private Sub txtCasaHipoteca2_LostFocus(sender As Object, e As EventArgs) Handles txtCasaHipoteca2.LostFocus
        Sum_Casa(txtCasaHipoteca2)
    End Sub

    Private Sub txtCasaAlquiler_LostFocus(sender As Object, e As EventArgs) Handles txtCasaAlquiler.LostFocus
        Sum_Casa(txtCasaAlquiler)
    End Sub

    Private Sub txtCasaMantenimiento_LostFocus(sender As Object, e As EventArgs) Handles txtCasaMantenimiento.LostFocus
        Sum_Casa(txtCasaMantenimiento)
    End Sub

    Private Sub txtCasaMuebleria_LostFocus(sender As Object, e As EventArgs) Handles txtCasaMuebleria.LostFocus
        Sum_Casa(txtCasaMuebleria)
    End Sub

    Private Sub txtCasaOtro_LostFocus(sender As Object, e As EventArgs) Handles txtCasaOtro.LostFocus
        Sum_Casa(txtCasaOtro)
    End Sub

    ''' <summary>
    ''' Food boxes are highlighted on focus.
    ''' </summary>
    Private Sub txtComidaMercado_GotFocus(sender As Object, e As EventArgs) Handles txtComidaMercado.GotFocus
        txtComidaMercado.BackColor = Color.Yellow
    End Sub

    Private Sub txtComidaRestaurante_GotFocus(sender As Object, e As EventArgs) Handles txtComidaRestaurante.GotFocus
        txtComidaRestaurante.BackColor = Color.Yellow
    End Sub

    Private Sub txtComidaAlmuerzo_GotFocus(sender As Object, e As EventArgs) Handles txtComidaAlmuerzo.GotFocus
        txtComidaAlmuerzo.BackColor = Color.Yellow
    End Sub

    Private Sub txtComidaEscuela_GotFocus(sender As Object, e As EventArgs) Handles txtComidaEscuela.GotFocus
        txtComidaEscuela.BackColor = Color.Yellow
    End Sub

    Private Sub txtComidaSalida_GotFocus(sender As Object, e As EventArgs) Handles txtComidaSalida.GotFocus
        txtComidaSalida.BackColor = Color.Yellow
    End Sub

    Private Sub txtComidaOtro_GotFocus(sender As Object, e As EventArgs) Handles txtComidaOtro.GotFocus
        txtComidaOtro.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Each food box passes itself to Sum_Comida when it loses focus.
    ''' </summary>
    Private Sub txtComidaMercado_LostFocus(sender As Object, e As EventArgs) Handles txtComidaMercado.LostFocus
        Sum_Comida(txtComidaMercado)
    End Sub

    Private Sub txtComidaRestaurante_LostFocus(sender As Object, e As EventArgs) Handles txtComidaRestaurante.LostFocus
        Sum_Comida(txtComidaRestaurante)
    End Sub

    Private Sub txtComidaAlmuerzo_LostFocus(sender As Object, e As EventArgs) Handles txtComidaAlmuerzo.LostFocus
        Sum_Comida(txtComidaAlmuerzo)
    End Sub

    Private Sub txtComidaEscuela_LostFocus(sender As Object, e As EventArgs) Handles txtComidaEscuela.LostFocus
        Sum_Comida(txtComidaEscuela)
    End Sub

    Private Sub txtComidaSalida_LostFocus(sender As Object, e As EventArgs) Handles txtComidaSalida.LostFocus
        Sum_Comida(txtComidaSalida)
    End Sub

    Private Sub txtComidaOtro_LostFocus(sender As Object, e As EventArgs) Handles txtComidaOtro.LostFocus
        Sum_Comida(txtComidaOtro)
    End Sub

    ''' <summary>
    ''' Utility boxes are highlighted on focus.
    ''' </summary>
    Private Sub txtUtilidadElectricidad_GotFocus(sender As Object, e As EventArgs) Handles txtUtilidadElectricidad.GotFocus
        txtUtilidadElectricidad.BackColor = Color.Yellow
    End Sub

    Private Sub txtUtilidadGas_GotFocus(sender As Object, e As EventArgs) Handles txtUtilidadGas.GotFocus
        txtUtilidadGas.BackColor = Color.Yellow
    End Sub

    Private Sub txtUtilidadAgua_GotFocus(sender As Object, e As EventArgs) Handles txtUtilidadAgua.GotFocus
        txtUtilidadAgua.BackColor = Color.Yellow
    End Sub

    Private Sub txtUtilidadCelular_GotFocus(sender As Object, e As EventArgs) Handles txtUtilidadCelular.GotFocus
        txtUtilidadCelular.BackColor = Color.Yellow
    End Sub

    Private Sub txtUtilidadWifi_GotFocus(sender As Object, e As EventArgs) Handles txtUtilidadWifi.GotFocus
        txtUtilidadWifi.BackColor = Color.Yellow
    End Sub

    Private Sub txtUtilidadOtros_GotFocus(sender As Object, e As EventArgs) Handles txtUtilidadOtros.GotFocus
        txtUtilidadOtros.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Each utility box passes itself to Sum_Utilidad when it loses focus.
    ''' </summary>
    Private Sub txtUtilidadElectricidad_LostFocus(sender As Object, e As EventArgs) Handles txtUtilidadElectricidad.LostFocus
        Sum_Utilidad(txtUtilidadElectricidad)
    End Sub

    Private Sub txtUtilidadGas_LostFocus(sender As Object, e As EventArgs) Handles txtUtilidadGas.LostFocus
        Sum_Utilidad(txtUtilidadGas)
    End Sub

    Private Sub txtUtilidadAgua_LostFocus(sender As Object, e As EventArgs) Handles txtUtilidadAgua.LostFocus
        Sum_Utilidad(txtUtilidadAgua)
    End Sub

    Private Sub txtUtilidadCelular_LostFocus(sender As Object, e As EventArgs) Handles txtUtilidadCelular.LostFocus
        Sum_Utilidad(txtUtilidadCelular)
    End Sub

    Private Sub txtUtilidadWifi_LostFocus(sender As Object, e As EventArgs) Handles txtUtilidadWifi.LostFocus
        Sum_Utilidad(txtUtilidadWifi)
    End Sub

    Private Sub txtUtilidadOtros_LostFocus(sender As Object, e As EventArgs) Handles txtUtilidadOtros.LostFocus
        Sum_Utilidad(txtUtilidadOtros)
    End Sub

    ''' <summary>
    ''' Transport boxes are highlighted on focus. The handler names must match the declared control
    ''' names, txtTraportLavado included.
    ''' </summary>
    Private Sub txtTransportGasolina_GotFocus(sender As Object, e As EventArgs) Handles txtTransportGasolina.GotFocus
        txtTransportGasolina.BackColor = Color.Yellow
    End Sub

    Private Sub txtTransportMant_GotFocus(sender As Object, e As EventArgs) Handles txtTransportMant.GotFocus
        txtTransportMant.BackColor = Color.Yellow
    End Sub

    Private Sub txtTransportPeaje_GotFocus(sender As Object, e As EventArgs) Handles txtTransportPeaje.GotFocus
        txtTransportPeaje.BackColor = Color.Yellow
    End Sub

    Private Sub txtTraportLavado_GotFocus(sender As Object, e As EventArgs) Handles txtTraportLavado.GotFocus
        txtTraportLavado.BackColor = Color.Yellow
    End Sub

    Private Sub txtTransportTaxi_GotFocus(sender As Object, e As EventArgs) Handles txtTransportTaxi.GotFocus
        txtTransportTaxi.BackColor = Color.Yellow
    End Sub

    Private Sub txtTransportOtro_GotFocus(sender As Object, e As EventArgs) Handles txtTransportOtro.GotFocus
        txtTransportOtro.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Each transport box passes itself to Sum_Transportacion when it loses focus.
    ''' </summary>
    Private Sub txtTransportGasolina_LostFocus(sender As Object, e As EventArgs) Handles txtTransportGasolina.LostFocus
        Sum_Transportacion(txtTransportGasolina)
    End Sub

    Private Sub txtTransportMant_LostFocus(sender As Object, e As EventArgs) Handles txtTransportMant.LostFocus
        Sum_Transportacion(txtTransportMant)
    End Sub

    Private Sub txtTransportPeaje_LostFocus(sender As Object, e As EventArgs) Handles txtTransportPeaje.LostFocus
        Sum_Transportacion(txtTransportPeaje)
    End Sub

    Private Sub txtTraportLavado_LostFocus(sender As Object, e As EventArgs) Handles txtTraportLavado.LostFocus
        Sum_Transportacion(txtTraportLavado)
    End Sub

    Private Sub txtTransportTaxi_LostFocus(sender As Object, e As EventArgs) Handles txtTransportTaxi.LostFocus
        Sum_Transportacion(txtTransportTaxi)
    End Sub

    Private Sub txtTransportOtro_LostFocus(sender As Object, e As EventArgs) Handles txtTransportOtro.LostFocus
        Sum_Transportacion(txtTransportOtro)
    End Sub

    ''' <summary>
    ''' Clothing boxes are highlighted on focus. TxtRopaTienda is used with its capital T as
    ''' declared.
    ''' </summary>
    Private Sub TxtRopaTienda_GotFocus(sender As Object, e As EventArgs) Handles TxtRopaTienda.GotFocus
        TxtRopaTienda.BackColor = Color.Yellow
    End Sub

    Private Sub txtRopaInternet_GotFocus(sender As Object, e As EventArgs) Handles txtRopaInternet.GotFocus
        txtRopaInternet.BackColor = Color.Yellow
    End Sub

    Private Sub txtRopaHijos_GotFocus(sender As Object, e As EventArgs) Handles txtRopaHijos.GotFocus
        txtRopaHijos.BackColor = Color.Yellow
    End Sub

    Private Sub txtRopaTrabajo_GotFocus(sender As Object, e As EventArgs) Handles txtRopaTrabajo.GotFocus
        txtRopaTrabajo.BackColor = Color.Yellow
    End Sub

    Private Sub txtRopaEscuela_GotFocus(sender As Object, e As EventArgs) Handles txtRopaEscuela.GotFocus
        txtRopaEscuela.BackColor = Color.Yellow
    End Sub

    Private Sub txtRopaOtros_GotFocus(sender As Object, e As EventArgs) Handles txtRopaOtros.GotFocus
        txtRopaOtros.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Each clothing box passes itself to Sum_Ropa when it loses focus.
    ''' </summary>
    Private Sub TxtRopaTienda_LostFocus(sender As Object, e As EventArgs) Handles TxtRopaTienda.LostFocus
        Sum_Ropa(TxtRopaTienda)
    End Sub

    Private Sub txtRopaInternet_LostFocus(sender As Object, e As EventArgs) Handles txtRopaInternet.LostFocus
        Sum_Ropa(txtRopaInternet)
    End Sub

    Private Sub txtRopaHijos_LostFocus(sender As Object, e As EventArgs) Handles txtRopaHijos.LostFocus
        Sum_Ropa(txtRopaHijos)
    End Sub

    Private Sub txtRopaTrabajo_LostFocus(sender As Object, e As EventArgs) Handles txtRopaTrabajo.LostFocus
        Sum_Ropa(txtRopaTrabajo)
    End Sub

    Private Sub txtRopaEscuela_LostFocus(sender As Object, e As EventArgs) Handles txtRopaEscuela.LostFocus
        Sum_Ropa(txtRopaEscuela)
    End Sub

    Private Sub txtRopaOtros_LostFocus(sender As Object, e As EventArgs) Handles txtRopaOtros.LostFocus
        Sum_Ropa(txtRopaOtros)
    End Sub

    ''' <summary>
    ''' Health boxes are highlighted on focus.
    ''' </summary>
    Private Sub txtSaludMedicamento_GotFocus(sender As Object, e As EventArgs) Handles txtSaludMedicamento.GotFocus
        txtSaludMedicamento.BackColor = Color.Yellow
    End Sub

    Private Sub txtSaludDoctor_GotFocus(sender As Object, e As EventArgs) Handles txtSaludDoctor.GotFocus
        txtSaludDoctor.BackColor = Color.Yellow
    End Sub

    Private Sub txtSaludLaboratorio_GotFocus(sender As Object, e As EventArgs) Handles txtSaludLaboratorio.GotFocus
        txtSaludLaboratorio.BackColor = Color.Yellow
    End Sub

    Private Sub txtSaludGimnasio_GotFocus(sender As Object, e As EventArgs) Handles txtSaludGimnasio.GotFocus
        txtSaludGimnasio.BackColor = Color.Yellow
    End Sub

    Private Sub txtSaludMedicina_GotFocus(sender As Object, e As EventArgs) Handles txtSaludMedicina.GotFocus
        txtSaludMedicina.BackColor = Color.Yellow
    End Sub

    Private Sub txtSaludOtro_GotFocus(sender As Object, e As EventArgs) Handles txtSaludOtro.GotFocus
        txtSaludOtro.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Health boxes are summed by Sum_Medico rather than by a routine named after their own group.
    ''' </summary>
    Private Sub txtSaludMedicamento_LostFocus(sender As Object, e As EventArgs) Handles txtSaludMedicamento.LostFocus
        Sum_Medico(txtSaludMedicamento)
    End Sub

    Private Sub txtSaludDoctor_LostFocus(sender As Object, e As EventArgs) Handles txtSaludDoctor.LostFocus
        Sum_Medico(txtSaludDoctor)
    End Sub

    Private Sub txtSaludLaboratorio_LostFocus(sender As Object, e As EventArgs) Handles txtSaludLaboratorio.LostFocus
        Sum_Medico(txtSaludLaboratorio)
    End Sub

    Private Sub txtSaludGimnasio_LostFocus(sender As Object, e As EventArgs) Handles txtSaludGimnasio.LostFocus
        Sum_Medico(txtSaludGimnasio)
    End Sub

    Private Sub txtSaludMedicina_LostFocus(sender As Object, e As EventArgs) Handles txtSaludMedicina.LostFocus
        Sum_Medico(txtSaludMedicina)
    End Sub

    Private Sub txtSaludOtro_LostFocus(sender As Object, e As EventArgs) Handles txtSaludOtro.LostFocus
        Sum_Medico(txtSaludOtro)
    End Sub

    ''' <summary>
    ''' Insurance handlers are written in GotFocus and LostFocus pairs per box, but they behave the
    ''' same as the grouped handlers above.
    ''' </summary>
    Private Sub txtSeguroVida_GotFocus(sender As Object, e As EventArgs) Handles txtSeguroVida.GotFocus
        txtSeguroVida.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Each insurance box passes itself to Sum_Seguro when it loses focus.
    ''' </summary>
    Private Sub txtSeguroVida_LostFocus(sender As Object, e As EventArgs) Handles txtSeguroVida.LostFocus
        Sum_Seguro(txtSeguroVida)
    End Sub

    Private Sub txtSeguroSalud_GotFocus(sender As Object, e As EventArgs) Handles txtSeguroSalud.GotFocus
        txtSeguroSalud.BackColor = Color.Yellow
    End Sub

    Private Sub txtSeguroSalud_LostFocus(sender As Object, e As EventArgs) Handles txtSeguroSalud.LostFocus
        Sum_Seguro(txtSeguroSalud)
    End Sub

    Private Sub txtSeguroHogar_GotFocus(sender As Object, e As EventArgs) Handles txtSeguroHogar.GotFocus
        txtSeguroHogar.BackColor = Color.Yellow
    End Sub

    Private Sub txtSeguroHogar_LostFocus(sender As Object, e As EventArgs) Handles txtSeguroHogar.LostFocus
        Sum_Seguro(txtSeguroHogar)
    End Sub

    Private Sub txtSeguroAuto_GotFocus(sender As Object, e As EventArgs) Handles txtSeguroAuto.GotFocus
        txtSeguroAuto.BackColor = Color.Yellow
    End Sub

    Private Sub txtSeguroAuto_LostFocus(sender As Object, e As EventArgs) Handles txtSeguroAuto.LostFocus
        Sum_Seguro(txtSeguroAuto)
    End Sub

    Private Sub txtSeguroCancer_GotFocus(sender As Object, e As EventArgs) Handles txtSeguroCancer.GotFocus
        txtSeguroCancer.BackColor = Color.Yellow
    End Sub

    Private Sub txtSeguroCancer_LostFocus(sender As Object, e As EventArgs) Handles txtSeguroCancer.LostFocus
        Sum_Seguro(txtSeguroCancer)
    End Sub

    Private Sub txtSeguroOtro_GotFocus(sender As Object, e As EventArgs) Handles txtSeguroOtro.GotFocus
        txtSeguroOtro.BackColor = Color.Yellow
    End Sub

    Private Sub txtSeguroOtro_LostFocus(sender As Object, e As EventArgs) Handles txtSeguroOtro.LostFocus
        Sum_Seguro(txtSeguroOtro)
    End Sub

    ''' <summary>
    ''' Card and loan boxes share one group. Every one of them, the Prestamo boxes included, passes
    ''' itself to Sum_Tarjeta.
    ''' </summary>
    Private Sub txtTarjetaTarjeta1_GotFocus(sender As Object, e As EventArgs) Handles txtTarjetaTarjeta1.GotFocus
        txtTarjetaTarjeta1.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Leaving a card box recomputes the shared group through Sum_Tarjeta, then the overall budget
    ''' is recomputed with it.
    ''' </summary>
    Private Sub txtTarjetaTarjeta1_LostFocus(sender As Object, e As EventArgs) Handles txtTarjetaTarjeta1.LostFocus
        Sum_Tarjeta(txtTarjetaTarjeta1)
    End Sub

    Private Sub txtTarjetaTarjeta2_GotFocus(sender As Object, e As EventArgs) Handles txtTarjetaTarjeta2.GotFocus
        txtTarjetaTarjeta2.BackColor = Color.Yellow
    End Sub

    Private Sub txtTarjetaTarjeta2_LostFocus(sender As Object, e As EventArgs) Handles txtTarjetaTarjeta2.LostFocus
        Sum_Tarjeta(txtTarjetaTarjeta2)
    End Sub

    Private Sub txtTarjetaTarjeta3_GotFocus(sender As Object, e As EventArgs) Handles txtTarjetaTarjeta3.GotFocus
        txtTarjetaTarjeta3.BackColor = Color.Yellow
    End Sub

    Private Sub txtTarjetaTarjeta3_LostFocus(sender As Object, e As EventArgs) Handles txtTarjetaTarjeta3.LostFocus
        Sum_Tarjeta(txtTarjetaTarjeta3)
    End Sub

    Private Sub txtTarjetaPrestamo1_GotFocus(sender As Object, e As EventArgs) Handles txtTarjetaPrestamo1.GotFocus
        txtTarjetaPrestamo1.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Loan boxes feed the same Sum_Tarjeta routine as the card boxes, so all of them count toward
    ''' one group total.
    ''' </summary>
    Private Sub txtTarjetaPrestamo1_LostFocus(sender As Object, e As EventArgs) Handles txtTarjetaPrestamo1.LostFocus
        Sum_Tarjeta(txtTarjetaPrestamo1)
    End Sub

    Private Sub txtTarjetaPrestamo2_GotFocus(sender As Object, e As EventArgs) Handles txtTarjetaPrestamo2.GotFocus
        txtTarjetaPrestamo2.BackColor = Color.Yellow
    End Sub

    Private Sub txtTarjetaPrestamo2_LostFocus(sender As Object, e As EventArgs) Handles txtTarjetaPrestamo2.LostFocus
        Sum_Tarjeta(txtTarjetaPrestamo2)
    End Sub

    Private Sub txtTarjetaOtro_GotFocus(sender As Object, e As EventArgs) Handles txtTarjetaOtro.GotFocus
        txtTarjetaOtro.BackColor = Color.Yellow
    End Sub

    Private Sub txtTarjetaOtro_LostFocus(sender As Object, e As EventArgs) Handles txtTarjetaOtro.LostFocus
        Sum_Tarjeta(txtTarjetaOtro)
    End Sub

    ''' <summary>
    ''' Education boxes follow the same paired pattern as insurance and cards.
    ''' </summary>
    Private Sub txtEducacionMatricula_GotFocus(sender As Object, e As EventArgs) Handles txtEducacionMatricula.GotFocus
        txtEducacionMatricula.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Each education box passes itself to Sum_Educacion when it loses focus.
    ''' </summary>
    Private Sub txtEducacionMatricula_LostFocus(sender As Object, e As EventArgs) Handles txtEducacionMatricula.LostFocus
        Sum_Educacion(txtEducacionMatricula)
    End Sub

    Private Sub txtEducacionMerienda_GotFocus(sender As Object, e As EventArgs) Handles txtEducacionMerienda.GotFocus
        txtEducacionMerienda.BackColor = Color.Yellow
    End Sub

    Private Sub txtEducacionMerienda_LostFocus(sender As Object, e As EventArgs) Handles txtEducacionMerienda.LostFocus
        Sum_Educacion(txtEducacionMerienda)
    End Sub

    Private Sub txtEducacionLibro_GotFocus(sender As Object, e As EventArgs) Handles txtEducacionLibro.GotFocus
        txtEducacionLibro.BackColor = Color.Yellow
    End Sub

    Private Sub txtEducacionLibro_LostFocus(sender As Object, e As EventArgs) Handles txtEducacionLibro.LostFocus
        Sum_Educacion(txtEducacionLibro)
    End Sub

    Private Sub txtEducacionCuido_GotFocus(sender As Object, e As EventArgs) Handles txtEducacionCuido.GotFocus
        txtEducacionCuido.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Leaving the Cuido box recomputes the education group through Sum_Educacion, like the other
    ''' education boxes.
    ''' </summary>
    Private Sub txtEducacionCuido_LostFocus(sender As Object, e As EventArgs) Handles txtEducacionCuido.LostFocus
        Sum_Educacion(txtEducacionCuido)
    End Sub

End Class
