' Keeps a budget form's totals current when an entry changes. Each of the seven Sum_ methods
' handles one category of six textboxes. It clears that category's total, adds every entry that
' converts to Decimal, and puts zero currency in place of entries that don't convert. It then sums
' twelve category totals into txtPresupuestado, subtracts that sum from txtIngreso to give
' txtRemanente, and calls UpdateChart. All state lives in the form's controls, so the totals these
' methods read but don't compute must already hold convertible text.
Imports System.Data.SqlClient

Partial Public Class frmPresupuesto
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Totals the six utility entries into txtUtilidadTotal. For example, with entries 120, 45.50,
    ''' empty, 30, 25 and 0, the running text goes 0, 120, 165.50, 165.50, 195.50, 220.50 and
    ''' 220.50. The empty entry fails CDec, adds 0, and is rewritten as zero currency. The category
    ''' total is stored as a plain number, while the grand total and the remainder are
    ''' currency-formatted.
    ''' </summary>
    Private Sub Sum_Utilidad(ByRef Txt As TextBox)


        ' Any box in this array may be rewritten by the catch below, not only the textbox passed
        ' in as Txt.
        Dim ctrl() As Control = {txtUtilidadElectricidad,
                                      txtUtilidadGas,
                                      txtUtilidadAgua,
                                      txtUtilidadCelular,
                                      txtUtilidadWifi,
                                      txtUtilidadOtros}
        ' Assigning 0 stores the text "0", so the first CDec on the total reads a number. Without
        ' this reset, the new sum would be added on top of the previous one.
        txtUtilidadTotal.Text = 0

        For i As Integer = 0 To ctrl.Length - 1
            Try
                ' The running sum is kept only as the total box's text and is converted back with
                ' CDec on each pass, so that text must stay numeric between passes.
                txtUtilidadTotal.Text = CDec(txtUtilidadTotal.Text) + CDec(ctrl(i).Text)
                ' Txt is reformatted on every pass in which entry i converted. Its background is
                ' set to white there as well. If Txt's own text can't be formatted as currency,
                ' this line throws after entry i was already added, and the catch handles it.
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception

                ' An unconvertible entry, such as an empty one, adds nothing to the total and is
                ' reset to zero currency; Txt is reset only when it is the one that failed.
                txtUtilidadTotal.Text = CDec(txtUtilidadTotal.Text) + 0D
                ' When the exception came from Txt while entry i is numeric, the amount from entry
                ' i stays in the total, because it was added before the throw.
                If IsNumeric(ctrl(i).Text) Then Txt.Text = FormatCurrency(0.0) Else ctrl(i).Text = FormatCurrency(0.0)

            End Try

        Next

        ' Six of these twelve totals are written by other members of the form. None of these
        ' conversions is guarded, so an empty or non-numeric total throws out of this method
        ' before the remainder and the chart are updated.
        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) +
                                                      CDec(txtCasaTotal.Text) +
                                                      CDec(txtComidaTotal.Text) +
                                                      CDec(txtUtilidadTotal.Text) +
                                                      CDec(txtTransportTotal.Text) +
                                                      CDec(txtRopaTotal.Text) +
                                                      CDec(txtSaludTotal.Text) +
                                                      CDec(txtSeguroTotal.Text) +
                                                      CDec(txtTarjetaTotal.Text) +
                                                      CDec(txtEducacionTotal.Text) +
                                                      CDec(txtPersonalTotal.Text))

        ' With income 2000 and budgeted 1750 this shows 250 as currency. When budgeted exceeds
        ' income the result is negative. txtPresupuestado is read back from the currency text
        ' written just above.
        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))

        ' Called last so the chart reads the totals and remainder already written in this call.
        UpdateChart()
    End Sub

    ''' <summary>
    ''' Follows the same steps as Sum_Utilidad, over the six transport entries listed below, and
    ''' writes to txtTransportTotal.
    ''' </summary>
    Private Sub Sum_Transportacion(ByRef Txt As TextBox)


        Dim ctrl() As Control = {txtTransportGasolina,
                                      txtTransportMant,
                                      txtTransportPeaje,
                                      txtTraportLavado,
                                      txtTransportTaxi,
                                      txtTransportOtro}
        ' Clearing the total before the loop keeps repeated calls from adding the new sum onto the
        ' old one.
        txtTransportTotal.Text = 0

        For i As Integer = 0 To ctrl.Length - 1
            Try
                txtTransportTotal.Text = CDec(txtTransportTotal.Text) + CDec(ctrl(i).Text)
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception

                ' Adding 0D rewrites the total's text without changing its value, so the next pass
                ' still reads a number.
                txtTransportTotal.Text = CDec(txtTransportTotal.Text) + 0D
                If IsNumeric(ctrl(i).Text) Then Txt.Text = FormatCurrency(0.0) Else ctrl(i).Text = FormatCurrency(0.0)

            End Try

        Next

        ' The same twelve-term sum appears in all seven methods of this file, so adding or
        ' dropping a category means editing every copy.
        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) +
                                                      CDec(txtCasaTotal.Text) +
                                                      CDec(txtComidaTotal.Text) +
                                                      CDec(txtUtilidadTotal.Text) +
                                                      CDec(txtTransportTotal.Text) +
                                                      CDec(txtRopaTotal.Text) +
                                                      CDec(txtSaludTotal.Text) +
                                                      CDec(txtSeguroTotal.Text) +
                                                      CDec(txtTarjetaTotal.Text) +
                                                      CDec(txtEducacionTotal.Text) +
                                                      CDec(txtPersonalTotal.Text))

        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))

        ' The chart is refreshed only after both derived boxes hold the new values.
        UpdateChart()
    End Sub

    ''' <summary>
    ''' Totals the six entries below into txtRopaTotal. With entries 40, 60, abc, 15, 0 and 5, the
    ''' text abc fails CDec, is replaced by zero currency, and the total is 120.
    ''' </summary>
    Private Sub Sum_Ropa(ByRef Txt As TextBox)


        Dim ctrl() As Control = {TxtRopaTienda,
                                      txtRopaInternet,
                                      txtRopaHijos,
                                      txtRopaTrabajo,
                                      txtRopaEscuela,
                                      txtRopaOtros}
        txtRopaTotal.Text = 0

        For i As Integer = 0 To ctrl.Length - 1
            Try
                txtRopaTotal.Text = CDec(txtRopaTotal.Text) + CDec(ctrl(i).Text)
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception

                txtRopaTotal.Text = CDec(txtRopaTotal.Text) + 0D
                ' An entry that IsNumeric rejects is overwritten in place, so the text typed into
                ' it is replaced by zero currency.
                If IsNumeric(ctrl(i).Text) Then Txt.Text = FormatCurrency(0.0) Else ctrl(i).Text = FormatCurrency(0.0)

            End Try

        Next

        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) +
                                                      CDec(txtCasaTotal.Text) +
                                                      CDec(txtComidaTotal.Text) +
                                                      CDec(txtUtilidadTotal.Text) +
                                                      CDec(txtTransportTotal.Text) +
                                                      CDec(txtRopaTotal.Text) +
                                                      CDec(txtSaludTotal.Text) +
                                                      CDec(txtSeguroTotal.Text) +
                                                      CDec(txtTarjetaTotal.Text) +
                                                      CDec(txtEducacionTotal.Text) +
                                                      CDec(txtPersonalTotal.Text))

        ' The remainder uses the txtPresupuestado value written just above, so these two steps
        ' must stay in this order.
        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))

        UpdateChart()
    End Sub

    ''' <summary>
    ''' Follows the same steps over the six entries below and writes to txtSaludTotal, which is also
    ''' one of the twelve terms of the grand total.
    ''' </summary>
    Private Sub Sum_Medico(ByRef Txt As TextBox)


        Dim ctrl() As Control = {txtSaludMedicamento,
                                      txtSaludDoctor,
                                      txtSaludLaboratorio,
                                      txtSaludGimnasio,
                                      txtSaludMedicina,
                                      txtSaludOtro}
        txtSaludTotal.Text = 0

        For i As Integer = 0 To ctrl.Length - 1
            Try
                txtSaludTotal.Text = CDec(txtSaludTotal.Text) + CDec(ctrl(i).Text)
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception

                txtSaludTotal.Text = CDec(txtSaludTotal.Text) + 0D
                ' A conversion failure in one entry doesn't stop the loop; the remaining entries
                ' are still added on later passes.
                If IsNumeric(ctrl(i).Text) Then Txt.Text = FormatCurrency(0.0) Else ctrl(i).Text = FormatCurrency(0.0)

            End Try

        Next

        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) +
                                                      CDec(txtCasaTotal.Text) +
                                                      CDec(txtComidaTotal.Text) +
                                                      CDec(txtUtilidadTotal.Text) +
                                                      CDec(txtTransportTotal.Text) +
                                                      CDec(txtRopaTotal.Text) +
                                                      CDec(txtSaludTotal.Text) +
                                                      CDec(txtSeguroTotal.Text) +
                                                      CDec(txtTarjetaTotal.Text) +
                                                      CDec(txtEducacionTotal.Text) +
                                                      CDec(txtPersonalTotal.Text))

        ' If txtIngreso is empty or non-numeric, CDec throws here and UpdateChart is skipped for
        ' this call.
        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))

        UpdateChart()
    End Sub

    ''' <summary>
    ''' Follows the same steps over the six entries below and writes to txtSeguroTotal.
    ''' </summary>
    Private Sub Sum_Seguro(ByRef Txt As TextBox)


        Dim ctrl() As Control = {txtSeguroVida,
                                      txtSeguroSalud,
                                      txtSeguroHogar,
                                      txtSeguroAuto,
                                      txtSeguroCancer,
                                      txtSeguroOtro}
        ' The total box starts each call at "0" whatever it held before, so its old text is never
        ' read.
        txtSeguroTotal.Text = 0

        For i As Integer = 0 To ctrl.Length - 1
            Try
                txtSeguroTotal.Text = CDec(txtSeguroTotal.Text) + CDec(ctrl(i).Text)
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception

                txtSeguroTotal.Text = CDec(txtSeguroTotal.Text) + 0D
                If IsNumeric(ctrl(i).Text) Then Txt.Text = FormatCurrency(0.0) Else ctrl(i).Text = FormatCurrency(0.0)

            End Try

        Next

        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) +
                                                      CDec(txtCasaTotal.Text) +
                                                      CDec(txtComidaTotal.Text) +
                                                      CDec(txtUtilidadTotal.Text) +
                                                      CDec(txtTransportTotal.Text) +
                                                      CDec(txtRopaTotal.Text) +
                                                      CDec(txtSaludTotal.Text) +
                                                      CDec(txtSeguroTotal.Text) +
                                                      CDec(txtTarjetaTotal.Text) +
                                                      CDec(txtEducacionTotal.Text) +
                                                      CDec(txtPersonalTotal.Text))

        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))

        ' The chart update runs only when every conversion outside the loop succeeded.
        UpdateChart()
    End Sub

    ''' <summary>
    ''' Follows the same steps over the six entries below and writes to txtTarjetaTotal.
    ''' </summary>
    Private Sub Sum_Tarjeta(ByRef Txt As TextBox)


        Dim ctrl() As Control = {txtTarjetaTarjeta1,
                                      txtTarjetaTarjeta2,
                                      txtTarjetaTarjeta3,
                                      txtTarjetaPrestamo1,
                                      txtTarjetaPrestamo2,
                                      txtTarjetaOtro}
        txtTarjetaTotal.Text = 0

        For i As Integer = 0 To ctrl.Length - 1
            Try
                ' Entries formatted as currency by earlier calls are read back here by CDec on
                ' later calls.
                txtTarjetaTotal.Text = CDec(txtTarjetaTotal.Text) + CDec(ctrl(i).Text)
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception

                txtTarjetaTotal.Text = CDec(txtTarjetaTotal.Text) + 0D
                If IsNumeric(ctrl(i).Text) Then Txt.Text = FormatCurrency(0.0) Else ctrl(i).Text = FormatCurrency(0.0)

            End Try

        Next

        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) +
                                                      CDec(txtCasaTotal.Text) +
                                                      CDec(txtComidaTotal.Text) +
                                                      CDec(txtUtilidadTotal.Text) +
                                                      CDec(txtTransportTotal.Text) +
                                                      CDec(txtRopaTotal.Text) +
                                                      CDec(txtSaludTotal.Text) +
                                                      CDec(txtSeguroTotal.Text) +
                                                      CDec(txtTarjetaTotal.Text) +
                                                      CDec(txtEducacionTotal.Text) +
                                                      CDec(txtPersonalTotal.Text))

        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))

        ' This refresh happens on each call, even when no entry converted and the category total
        ' stayed 0.
        UpdateChart()
    End Sub

    ''' <summary>
    ''' Follows the same steps over the six entries below and writes to txtEducacionTotal.
    ''' </summary>
    Private Sub Sum_Educacion(ByRef Txt As TextBox)


        Dim ctrl() As Control = {txtEducacionMatricula,
                                      txtEducacionMerienda,
                                      txtEducacionLibro,
                                      txtEducacionCuido,
                                      txtEducacionViaje,
                                      txtEducacionOtro}
        txtEducacionTotal.Text = 0

        For i As Integer = 0 To ctrl.Length - 1
            Try
                txtEducacionTotal.Text = CDec(txtEducacionTotal.Text) + CDec(ctrl(i).Text)
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception

                txtEducacionTotal.Text = CDec(txtEducacionTotal.Text) + 0D
                ' When both the entry and Txt hold text that can't be converted, only the entry is
                ' reset in this pass. Txt is handled on a pass where the entry converts.
                If IsNumeric(ctrl(i).Text) Then Txt.Text = FormatCurrency(0.0) Else ctrl(i).Text = FormatCurrency(0.0)

            End Try

        Next

        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) +
                                                      CDec(txtCasaTotal.Text) +
                                                      CDec(txtComidaTotal.Text) +
                                                      CDec(txtUtilidadTotal.Text) +
                                                      CDec(txtTransportTotal.Text) +
                                                      CDec(txtRopaTotal.Text) +
                                                      CDec(txtSaludTotal.Text) +
                                                      CDec(txtSeguroTotal.Text) +
                                                      CDec(txtTarjetaTotal.Text) +
                                                      CDec(txtEducacionTotal.Text) +
                                                      CDec(txtPersonalTotal.Text))

        ' The remainder is recomputed from the full grand total, not adjusted by the change in
        ' this one category.
        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))

        ' Placed after every write in the method so the chart reflects all of them.
        UpdateChart()
    End Sub


End Class
