' Moves keyboard focus between the form's entry boxes with the arrow keys and Enter, so values can
' be typed one after another without the mouse. Almost every box's KeyDown handler passes its
' arguments to one shared routine, which steps forward or backward through the form's tab order.
' txtPersonalOtro and txtIngreso are the exceptions: they select fixed targets, so the cycle runs
' from txtPersonalOtro to txtIngreso and then back to txtCaridadCaridad. To add a box to the
' cycle, give it a KeyDown handler that calls the shared routine and place its TabIndex where it
' should fall in the sequence.
Partial Public Class frmPresupuesto
    Inherits System.Windows.Forms.Form

    ' Detecta el KeyDown de los TextBox para seleccionar el proximo elemento. Solamente funciona si
    ' el TabIndex de los controles esta en el orden que se quiere.
    Private Sub movenext(sender As System.Object, e As KeyEventArgs)
        ' Down, Right and Return all count as forward. The arguments to SelectNextControl are
        ' forward, tab-stop-only, nested and wrap. So controls with TabStop turned off are
        ' skipped, boxes inside child containers are still reached, and moving forward from the
        ' last tab stop wraps to the first. The cast requires sender to be a Control; any other
        ' type raises InvalidCastException.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Return Then
            ' Select the next TextBox in the tab order.
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
        Else
            ' Only Up and Left move backward. Any other key falls through both branches and leaves
            ' focus where it is, so digits and editing keys type normally. Because wrap is on, Up
            ' or Left on the first tab stop jumps to the last one.
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Then
                ' Select the previous TextBox in the tab order.
                Me.SelectNextControl(CType(sender, Control), False, True, True, True)
            End If
        End If
    End Sub

    'Caridad
    Private Sub txtCaridadCaridad_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCaridadCaridad.KeyDown
        ' Each handler below only passes on its sender and event arguments. A box's place in the
        ' cycle therefore comes entirely from its TabIndex, not from where its handler sits in
        ' this file.
        movenext(sender, e)
    End Sub
    Private Sub txtCaridadDiesmo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCaridadDiesmo.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtCaridadOtros_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCaridadOtros.KeyDown
        movenext(sender, e)
    End Sub

    'Ahorro
    Private Sub txtAhorroFondoEmergencia_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtAhorroFondoEmergencia.KeyDown
        ' The groups are separated only by comments. The tab order, not the grouping, decides
        ' whether Down from the last box of one group lands on the first box of the next.
        movenext(sender, e)
    End Sub
    Private Sub txtAhorroCelebracion_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtAhorroCelebracion.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtAhorroAuto_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtAhorroAuto.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtAhorroArregloCasa_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtAhorroArregloCasa.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtAhorroOtro_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtAhorroOtro.KeyDown
        movenext(sender, e)
    End Sub

    ' Casa
    Private Sub txtCasaHipoteca1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCasaHipoteca1.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtCasaHipoteca2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCasaHipoteca2.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtCasaAlquiler_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCasaAlquiler.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtCasaMantenimiento_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCasaMantenimiento.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtCasaMuebleria_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCasaMuebleria.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtCasaOtro_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCasaOtro.KeyDown
        movenext(sender, e)
    End Sub

    'Comida
    Private Sub txtComidaMercado_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtComidaMercado.KeyDown
        ' These handlers are attached through Handles clauses rather than AddHandler, so each one
        ' is connected when its control is assigned to the form's WithEvents field.
        movenext(sender, e)
    End Sub
    Private Sub txtComidaRestaurante_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtComidaRestaurante.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtComidaAlmuerzo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtComidaAlmuerzo.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtComidaEscuela_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtComidaEscuela.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtComidaSalida_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtComidaSalida.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtComidaOtro_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtComidaOtro.KeyDown
        movenext(sender, e)
    End Sub

    'Utilidades
    Private Sub txtUtilidadElectricidad_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtUtilidadElectricidad.KeyDown
        ' Returning from the handler after the focus change ends the work for that key. No other
        ' state on the form is read or changed here.
        movenext(sender, e)
    End Sub
    Private Sub txtUtilidadGas_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtUtilidadGas.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtUtilidadAgua_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtUtilidadAgua.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtUtilidadCelular_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtUtilidadCelular.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtUtilidadWifi_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtUtilidadWifi.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtUtilidadOtros_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtUtilidadOtros.KeyDown
        movenext(sender, e)
    End Sub

    'Transportacion
    Private Sub txtTransportGasolina_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTransportGasolina.KeyDown
        ' A box with no handler like these gets no arrow-key or Enter navigation at all; it moves
        ' only with Tab, even if its TabIndex sits between navigable boxes.
        movenext(sender, e)
    End Sub
    Private Sub txtTransportMant_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTransportMant.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtTransportPeaje_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTransportPeaje.KeyDown
        movenext(sender, e)
    End Sub
    ''' <summary>
    ''' The control is named txtTraportLavado in both the handler and the Handles clause. Renaming
    ''' the control means updating both, or the handler stops receiving the event.
    ''' </summary>
    Private Sub txtTraportLavado_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTraportLavado.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtTransportTaxi_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTransportTaxi.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtTransportOtro_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTransportOtro.KeyDown
        movenext(sender, e)
    End Sub

    'Ropa
    Private Sub TxtRopaTienda_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtRopaTienda.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtRopaInternet_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtRopaInternet.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtRopaHijos_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtRopaHijos.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtRopaTrabajo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtRopaTrabajo.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtRopaEscuela_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtRopaEscuela.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtRopaOtros_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtRopaOtros.KeyDown
        movenext(sender, e)
    End Sub

    'Salud
    Private Sub txtSaludMedicamento_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSaludMedicamento.KeyDown
        ' Navigation reacts to KeyDown, so holding an arrow key auto-repeats and walks through
        ' several boxes in quick succession.
        movenext(sender, e)
    End Sub
    Private Sub txtSaludDoctor_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSaludDoctor.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtSaludLaboratorio_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSaludLaboratorio.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtSaludGimnasio_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSaludGimnasio.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtSaludMedicina_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSaludMedicina.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtSaludOtro_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSaludOtro.KeyDown
        movenext(sender, e)
    End Sub

    'Seguros
    Private Sub txtSeguroVida_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSeguroVida.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtSeguroSalud_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSeguroSalud.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtSeguroHogar_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSeguroHogar.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtSeguroAuto_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSeguroAuto.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtSeguroCancer_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSeguroCancer.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtSeguroOtro_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSeguroOtro.KeyDown
        movenext(sender, e)
    End Sub

    'Tarjetas
    Private Sub txtTarjetaTarjeta1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTarjetaTarjeta1.KeyDown
        ' Box names only label the handlers. Reordering these blocks or renaming the subs has no
        ' effect on navigation as long as each Handles clause still names the right control.
        movenext(sender, e)
    End Sub
    Private Sub txtTarjetaTarjeta2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTarjetaTarjeta2.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtTarjetaTarjeta3_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTarjetaTarjeta3.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtTarjetaPrestamo1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTarjetaPrestamo1.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtTarjetaPrestamo2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTarjetaPrestamo2.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtTarjetaOtro_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTarjetaOtro.KeyDown
        movenext(sender, e)
    End Sub

    'Educacion
    Private Sub txtEducacionMatricula_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtEducacionMatricula.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtEducacionMerienda_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtEducacionMerienda.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtEducacionLibro_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtEducacionLibro.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtEducacionCuido_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtEducacionCuido.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtEducacionViaje_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtEducacionViaje.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtEducacionOtro_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtEducacionOtro.KeyDown
        movenext(sender, e)
    End Sub

    'Personal
    Private Sub txtPersonalPension_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPersonalPension.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtPersonalRegalo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPersonalRegalo.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtPersonalViaje_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPersonalViaje.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtPersonalMisc_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPersonalMisc.KeyDown
        movenext(sender, e)
    End Sub
    Private Sub txtPersonalMascota_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPersonalMascota.KeyDown
        ' txtPersonalMascota still uses the tab order. Down from it reaches txtPersonalOtro only
        ' if that box holds the next TabIndex, while txtPersonalOtro always sends Up back to
        ' txtPersonalMascota.
        movenext(sender, e)
    End Sub
    ''' <summary>
    ''' This box does not use the shared routine. Down or Return jump straight to txtIngreso
    ''' whatever its TabIndex, and Up returns to txtPersonalMascota. Left and Right do nothing here,
    ''' unlike in the shared routine.
    ''' </summary>
    Private Sub txtPersonalOtro_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPersonalOtro.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Return Then
            txtIngreso.Select()
        Else
            ' The nested If handles only Up. A Left press, which the shared routine would treat as
            ' backward, is ignored in this box.
            If e.KeyCode = Keys.Up Then
                txtPersonalMascota.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Closes the loop. Down or Return in txtIngreso go to txtCaridadCaridad, where the shared
    ''' routine takes over again. Worked path: Return in txtPersonalOtro goes to txtIngreso, and
    ''' Return again goes to txtCaridadCaridad. Up from txtCaridadCaridad then follows the tab order
    ''' backward through the shared routine, and reaches txtIngreso only if txtIngreso holds the
    ''' previous tab stop.
    ''' </summary>
    Private Sub txtIngreso_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtIngreso.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Return Then
            txtCaridadCaridad.Select()
        Else
            ' Up mirrors the Down path back to txtPersonalOtro, so moving between these two boxes
            ' works the same in both directions. Left and Right leave focus where it is.
            If e.KeyCode = Keys.Up Then
                txtPersonalOtro.Select()
            End If
        End If
    End Sub

End Class
