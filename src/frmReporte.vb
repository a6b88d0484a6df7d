' Shows one month's spending by category in a chart and that month's income, budget and spending
' as currency labels and progress bars, all read from a LocalDB database file. Each month is
' identified by a key made of the four-digit year followed by the unpadded month number. On load
' the form draws the current month, fills the month combo, then runs the combo handler by hand.
' Picking a month in the combo runs the same chart and metrics queries with that key. Each query
' opens its own connection with the same connection string.
Imports System.Data.SqlClient

Public Class frmReporte
    Public loaded As Boolean = False
    Public bindingSourceCB As New BindingSource()
    ''' <summary>
    ''' Reads only the first row of the result and treats columns 1, 2 and 3 as income, budget and
    ''' spending. There is no Try here, so a failed query or conversion is caught by whichever
    ''' caller ran it.
    ''' </summary>
    Private Sub FillMetrics(ByVal sqlstr As String, ByVal monthYear As String)
        Dim cn As New SqlConnection
        Dim cmd As SqlCommand
        Dim da As SqlDataAdapter
        Dim dt As DataTable
        cn.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"

        cmd = New SqlCommand(sqlstr, cn)
        cmd.Parameters.AddWithValue("@MonthYear", monthYear)
        da = New SqlDataAdapter(cmd)
        dt = New DataTable

        ' Fill opens and closes the connection itself, which is why cn is never opened in this
        ' method.
        da.Fill(dt)
        Dim dr As DataRow


        ' A month with no income or budget row shows zeros.
        If dt.Rows.Count = 0 Then dt.Rows.Add(monthYear, 0, 0, 0)
        dr = dt.Rows(0)

        Dim Ingreso, Presupuesto, Gasto As String
        ' The labels show these formatted strings, and the CDec calls below parse the same strings
        ' back into numbers under the current culture.
        Ingreso = FormatCurrency(dr.Item(1).ToString)
        Presupuesto = FormatCurrency(dr.Item(2).ToString)
        Gasto = FormatCurrency(dr.Item(3).ToString)
        lblIngreso.Text = "Ingreso: " & Ingreso
        lblPresupuesto.Text = "Presupuesto: " & Presupuesto
        lblGasto.Text = "Gasto: " & Gasto

        ' Income 2000 and budget 1500 give 75. Value accepts only 0 to 100, so a budget over the
        ' income pins the bar full; a zero income leaves its own bar empty.
        If CDec(Ingreso) = 0 Then
            progBar_Ingreso.Value = 0
            progBar_Presupuesto.Value = If(CDec(Presupuesto) > 0, 100, 0)
        Else
            progBar_Ingreso.Value = 100 * (CDec(Ingreso) / CDec(Ingreso))
            progBar_Presupuesto.Value = Math.Min(100, 100 * (CDec(Presupuesto) / CDec(Ingreso)))
        End If
        ' Spending over budget pins the bar full rather than exceeding 100; a zero budget with no
        ' spending leaves it empty.
        If CDec(Gasto) > CDec(Presupuesto) Then
            progBar_Gasto.Value = 100
        ElseIf CDec(Presupuesto) = 0 Then
            progBar_Gasto.Value = 0
        Else
            ' The Decimal result is rounded when assigned to Value. For example, spending 1000
            ' against a budget of 3000 gives 33.33, which the bar shows as 33.
            progBar_Gasto.Value = 100 * (CDec(Gasto) / CDec(Presupuesto))
        End If

    End Sub
    Private Sub frmReporte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Chart1.DataSource = Nothing
            ' Year and Month concatenate without padding, so March 2026 gives the key "20263".
            UpdateChart("SELECT Categoria, TotalGasto From vGastosTotales Where MonthYear = @MonthYear", Year(Today) & Month(Today))
            FillMetrics("SELECT * From vIngresoPresupGasto Where MonthYear = @MonthYear", Year(Today) & Month(Today))
            ' The union lists the current month even before it has any spending. UNION drops the
            ' duplicate once it does.
            ' The keys are not zero padded (20263, 202612), so they are sorted by the year, then
            ' by the month as a number, newest first.
            loadmonths("Select MonthYear From (Select @MonthYear as MonthYear union Select Distinct MonthYear From Gastos) as Months " &
                       "Order by SUBSTRING(MonthYear, 1, 4) Desc, CAST(SUBSTRING(MonthYear, 5, 2) AS INT) Desc", Year(Today) & Month(Today))
            ' loadmonths runs while loaded is still False, so the SelectedIndexChanged events
            ' raised as the combo is bound pass the handler's guard without doing anything.
            loaded = True

            ' This replays the selection for the first entry in the list, which is the newest
            ' month. It also sets lblGastosDe, which only the handler writes.
            cbMes_SelectedIndexChanged(sender, e)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadmonths(sqlcmd As String, monthYear As String)
        Try
            Dim cn As New SqlConnection

            cn.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            cn.Open()

            Dim da As New SqlDataAdapter(sqlcmd, cn)
            da.SelectCommand.Parameters.AddWithValue("@MonthYear", monthYear)
            Dim dt As New DataTable()
            da.Fill(dt)
            cn.Close()

            bindingSourceCB.DataSource = dt
            ' Each row's MonthYear key is shown directly as the combo text.
            ' cbMes_SelectedIndexChanged later parses that text back into a year and a month.
            cbMes.DataSource = dt
            cbMes.DisplayMember = "MonthYear"
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub picExit_Click(sender As Object, e As EventArgs) Handles picExit.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    Private Sub picLogo_Click(sender As Object, e As EventArgs) Handles picLogo.Click
        System.Diagnostics.Process.Start("www.presupuesto-app.example")


    End Sub
    ''' <summary>
    ''' Replaces every point in the chart series "Gastos" with one point per row, using column 0 as
    ''' the category label and column 1 as the amount. An error after the Clear leaves only the
    ''' points added up to that row.
    ''' </summary>
    Private Sub UpdateChart(sqlstr As String, monthYear As String)
        Try
            Dim cn As New SqlConnection
            Dim cmd As SqlCommand
            Dim dr As SqlDataReader


            cn.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            cn.Open()
            cmd = New SqlCommand(sqlstr, cn)
            cmd.Parameters.AddWithValue("@MonthYear", monthYear)
            dr = cmd.ExecuteReader

            Chart1.Series("Gastos").Points.Clear()

            While dr.Read
                Chart1.Series("Gastos").Points.AddXY(dr.Item(0).ToString, CDec(dr.Item(1).ToString))
            End While

            dr.Close()
            cn.Close()

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Maps month numbers 1 to 12 to a month heading. Any other number returns the generic "Gastos
    ''' del mes".
    ''' </summary>
    Private Function UpdateLabel(MonthNumber As Integer) As String
        Dim rtn As String = "Gastos del mes"
        Try
            Select Case MonthNumber
                Case 1
                    rtn = "Gastos de Enero"
                Case 2
                    rtn = "Gastos de Febrero"
                Case 3
                    rtn = "Gastos de Marzo"
                Case 4
                    rtn = "Gastos de Abril"
                Case 5
                    rtn = "Gastos de Mayo"
                Case 6
                    rtn = "Gastos de Junio"
                Case 7
                    rtn = "Gastos de Julio"
                Case 8
                    rtn = "Gastos de Agosto"
                Case 9
                    rtn = "Gastos de Septiembre"
                Case 10
                    rtn = "Gastos de Octubre"
                Case 11
                    rtn = "Gastos de Noviembre"
                Case 12
                    rtn = "Gastos de Diciembre"
            End Select

        Catch ex As Exception
        End Try
        Return rtn
    End Function

    Private Sub cbMes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbMes.SelectedIndexChanged
        Try
            ' cbMes.Text is empty when the list has no selection, and in that case nothing is
            ' refreshed.
            If loaded And cbMes.Text <> "" Then
                ' The month part starts after the four year characters. "20263" has length 5, so X
                ' is 1 and the month is "3"; "202612" has length 6, so X is 2 and the month is
                ' "12".
                Dim X As Integer = cbMes.Text.Length - 4
                Dim meslargo As String = cbMes.Text.Substring(4, X)

                lblGastosDe.Text = UpdateLabel(CInt(meslargo))

                UpdateChart("SELECT Categoria, TotalGasto From vGastosTotales Where MonthYear = @MonthYear", cbMes.Text)
                ' Both queries use the combo text itself as the key, so it must match the
                ' MonthYear values stored in the views exactly.
                FillMetrics("SELECT * From vIngresoPresupGasto Where MonthYear = @MonthYear", cbMes.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
