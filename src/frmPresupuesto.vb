' Keeps a budget form's figures in step after a box is edited. Each Sum_ method rebuilds one
' category's total from that category's boxes. It then recomputes the budgeted sum across all
' twelve category totals and the remainder left from income, and finally calls UpdateChart to
' redraw the chart from those totals. All state lives in the text boxes: every figure is written
' as text and read back with CDec, so each step depends on the boxes filled by the step before it.
Imports System.Drawing
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Threading

Partial Public Class frmPresupuesto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the "Presupuesto" series as one point per category total, in a fixed order of
    ''' twelve; clearing first keeps repeated calls from stacking duplicate points.
    ''' </summary>
    Private Sub UpdateChart()
        ' Any failure, such as a total box CDec cannot read, is swallowed: points added before
        ' that box stay and the later ones are left out, so the chart can show fewer than twelve
        ' slices.
        Try
            Chart1.Series("Presupuesto").Points.Clear()

            Chart1.Series("Presupuesto").Points.AddXY("Caridad", CDec(txtCaridadTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Ahorro", CDec(txtAhorroTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Casa", CDec(txtCasaTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Comida", CDec(txtComidaTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Utilidades", CDec(txtUtilidadTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Transportacion", CDec(txtTransportTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Ropa", CDec(txtRopaTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Salud", CDec(txtSaludTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Seguro", CDec(txtSeguroTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Tarjeta", CDec(txtTarjetaTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Educacion", CDec(txtEducacionTotal.Text))
            Chart1.Series("Presupuesto").Points.AddXY("Personal", CDec(txtPersonalTotal.Text))

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the giving total from its three boxes, then the budgeted sum, the remainder and
    ''' the chart. Txt is the box that was edited; it is reformatted and turned white, and a box that
    ''' cannot be read is reset to zero.
    ''' </summary>
    Private Sub Sum_Caridad(ByRef Txt As TextBox)
        Dim i As Integer
        Dim Control() As Control = New Control() {txtCaridadCaridad, txtCaridadDiesmo, txtCaridadOtros}

        ' Starting from zero rebuilds the total from all three boxes on every call, rather than
        ' adjusting it by the edit alone.
        txtCaridadTotal.Text = 0
        For i = 0 To Control.Length - 1
            Try
                txtCaridadTotal.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(Control(i).Text))
                ' Txt is reformatted on every pass of the loop, not only on the pass for its own
                ' box.
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception
                ' A box that CDec cannot read counts as zero and is reset to zero: boxes holding
                ' 100, 50 and blank give a total of 150.
                txtCaridadTotal.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + Decimal.Zero)
                ' When Control(i) passes IsNumeric, the failure is taken to come from formatting
                ' Txt, so Txt is reset; otherwise the unreadable box itself is reset.
                If IsNumeric(Control(i).Text) Then Txt.Text = FormatCurrency(0.0) Else Control(i).Text = FormatCurrency(0.0)
            End Try

        Next

        ' This sits outside any Try, so all twelve total boxes must hold text CDec can read; an
        ' unreadable one ends the call here with an exception, before the remainder and chart are
        ' updated.
        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) + CDec(txtCasaTotal.Text) + CDec(txtComidaTotal.Text) + CDec(txtUtilidadTotal.Text) + CDec(txtTransportTotal.Text) + CDec(txtRopaTotal.Text) + CDec(txtSaludTotal.Text) + CDec(txtSeguroTotal.Text) + CDec(txtTarjetaTotal.Text) + CDec(txtEducacionTotal.Text) + CDec(txtPersonalTotal.Text))

        ' Income 1000 and totals summing to 850 give a remainder of 150; totals above the income
        ' give a negative remainder.
        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))
        UpdateChart()
    End Sub

    ''' <summary>
    ''' Follows the same steps as Sum_Caridad for the five savings boxes, except that the running
    ''' total is written as plain CDec text without FormatCurrency.
    ''' </summary>
    Private Sub Sum_Ahorro(ByRef Txt As TextBox)
        Dim i As Integer
        Dim Control() As Control = New Control() {txtAhorroFondoEmergencia, txtAhorroCelebracion, txtAhorroAuto, txtAhorroArregloCasa, txtAhorroOtro}

        txtAhorroTotal.Text = 0
        For i = 0 To Control.Length - 1
            Try
                ' The total shows as a bare number, such as 275 rather than currency text, and is
                ' read back with CDec on the next pass.
                txtAhorroTotal.Text = CDec(txtAhorroTotal.Text) + CDec(Control(i).Text)
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception
                txtAhorroTotal.Text = CDec(txtAhorroTotal.Text) + Decimal.Zero
                If IsNumeric(Control(i).Text) Then Txt.Text = FormatCurrency(0.0) Else Control(i).Text = FormatCurrency(0.0)
            End Try

        Next

        ' Runs after this category's total is written so the new savings figure is included; the
        ' other eleven totals are taken as they stand.
        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) + CDec(txtCasaTotal.Text) + CDec(txtComidaTotal.Text) + CDec(txtUtilidadTotal.Text) + CDec(txtTransportTotal.Text) + CDec(txtRopaTotal.Text) + CDec(txtSaludTotal.Text) + CDec(txtSeguroTotal.Text) + CDec(txtTarjetaTotal.Text) + CDec(txtEducacionTotal.Text) + CDec(txtPersonalTotal.Text))

        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))
        UpdateChart()

    End Sub

    ''' <summary>
    ''' Follows the same steps for the six housing boxes, with the total kept as plain CDec text
    ''' like Sum_Ahorro.
    ''' </summary>
    Private Sub Sum_Casa(ByRef Txt As TextBox)
        Dim i As Integer
        Dim Control() As Control = New Control() {txtCasaHipoteca1, txtCasaHipoteca2, txtCasaAlquiler, txtCasaMantenimiento, txtCasaMuebleria, txtCasaOtro}

        txtCasaTotal.Text = 0
        For i = 0 To Control.Length - 1
            Try
                txtCasaTotal.Text = CDec(txtCasaTotal.Text) + CDec(Control(i).Text)
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception
                txtCasaTotal.Text = CDec(txtCasaTotal.Text) + Decimal.Zero
                If IsNumeric(Control(i).Text) Then Txt.Text = FormatCurrency(0.0) Else Control(i).Text = FormatCurrency(0.0)
            End Try
        Next

        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) + CDec(txtCasaTotal.Text) + CDec(txtComidaTotal.Text) + CDec(txtUtilidadTotal.Text) + CDec(txtTransportTotal.Text) + CDec(txtRopaTotal.Text) + CDec(txtSaludTotal.Text) + CDec(txtSeguroTotal.Text) + CDec(txtTarjetaTotal.Text) + CDec(txtEducacionTotal.Text) + CDec(txtPersonalTotal.Text))

        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))
        ' Runs last so the chart uses the freshly written housing total.
        UpdateChart()
    End Sub

    ''' <summary>
    ''' Follows the same steps for the six food boxes; the total is likewise plain CDec text rather
    ''' than currency-formatted.
    ''' </summary>
    Private Sub Sum_Comida(ByRef Txt As TextBox)
        Dim i As Integer
        Dim Control() As Control = New Control() {txtComidaMercado, txtComidaRestaurante, txtComidaAlmuerzo, txtComidaEscuela, txtComidaSalida, txtComidaOtro}

        txtComidaTotal.Text = 0
        For i = 0 To Control.Length - 1
            Try
                txtComidaTotal.Text = CDec(txtComidaTotal.Text) + CDec(Control(i).Text)
                Txt.Text = FormatCurrency(Txt.Text)
                Txt.BackColor = Color.White
            Catch ex As Exception
                txtComidaTotal.Text = CDec(txtComidaTotal.Text) + Decimal.Zero
                If IsNumeric(Control(i).Text) Then Txt.Text = FormatCurrency(0.0) Else Control(i).Text = FormatCurrency(0.0)
            End Try
        Next

        txtPresupuestado.Text = FormatCurrency(CDec(txtCaridadTotal.Text) + CDec(txtAhorroTotal.Text) + CDec(txtCasaTotal.Text) + CDec(txtComidaTotal.Text) + CDec(txtUtilidadTotal.Text) + CDec(txtTransportTotal.Text) + CDec(txtRopaTotal.Text) + CDec(txtSaludTotal.Text) + CDec(txtSeguroTotal.Text) + CDec(txtTarjetaTotal.Text) + CDec(txtEducacionTotal.Text) + CDec(txtPersonalTotal.Text))

        ' Uses the budgeted sum written just above, so this line must stay after it.
        txtRemanente.Text = FormatCurrency(CDec(txtIngreso.Text) - CDec(txtPresupuestado.Text))
        UpdateChart()
    End Sub

End Class
