' Backs the budget form: it keeps running sums current as fields lose focus, blinks pointer images
' around the income box, and saves or reloads the current month's budget in a local SQL Server
' database. picSave_Click looks for detail rows under the month key and sends the work to
' UpdateData if it finds any, otherwise to InsertData. On Load, LoadData pulls the saved figures
' back into the form. All three data routines build the month key as the year followed by the
' month with no zero padding, so month 3 appends "3" and month 11 appends "11". They also pair
' database rows with text boxes by walking pnlPresup's group boxes, and their text boxes, in
' control-collection order.
Imports System.Data.SqlClient

Partial Public Class frmPresupuesto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each entry box has two handlers: GotFocus paints it yellow, and LostFocus passes the box to
    ''' its group's sum routine (Sum_Educacion or Sum_Personal), so a group's total only changes
    ''' once the cursor leaves one of its boxes.
    ''' </summary>
    Private Sub txtEducacionViaje_GotFocus(sender As Object, e As EventArgs) Handles txtEducacionViaje.GotFocus
        txtEducacionViaje.BackColor = Color.Yellow
    End Sub

    Private Sub txtEducacionViaje_LostFocus(sender As Object, e As EventArgs) Handles txtEducacionViaje.LostFocus
        Sum_Educacion(txtEducacionViaje)
    End Sub
    Private Sub txtEducacionOtro_GotFocus(sender As Object, e As EventArgs) Handles txtEducacionOtro.GotFocus
        txtEducacionOtro.BackColor = Color.Yellow
    End Sub
    Private Sub txtEducacionOtro_LostFocus(sender As Object, e As EventArgs) Handles txtEducacionOtro.LostFocus
        Sum_Educacion(txtEducacionOtro)
    End Sub
    Private Sub txtPersonalPension_GotFocus(sender As Object, e As EventArgs) Handles txtPersonalPension.GotFocus
        txtPersonalPension.BackColor = Color.Yellow
    End Sub
    Private Sub txtPersonalPension_LostFocus(sender As Object, e As EventArgs) Handles txtPersonalPension.LostFocus
        Sum_Personal(txtPersonalPension)
    End Sub
    Private Sub txtPersonalRegalo_GotFocus(sender As Object, e As EventArgs) Handles txtPersonalRegalo.GotFocus
        txtPersonalRegalo.BackColor = Color.Yellow
    End Sub
    Private Sub txtPersonalRegalo_LostFocus(sender As Object, e As EventArgs) Handles txtPersonalRegalo.LostFocus
        Sum_Personal(txtPersonalRegalo)
    End Sub
    Private Sub txtPersonalViaje_GotFocus(sender As Object, e As EventArgs) Handles txtPersonalViaje.GotFocus
        txtPersonalViaje.BackColor = Color.Yellow
    End Sub
    Private Sub txtPersonalViaje_LostFocus(sender As Object, e As EventArgs) Handles txtPersonalViaje.LostFocus
        Sum_Personal(txtPersonalViaje)
    End Sub
    Private Sub txtPersonalMisc_GotFocus(sender As Object, e As EventArgs) Handles txtPersonalMisc.GotFocus
        txtPersonalMisc.BackColor = Color.Yellow
    End Sub
    Private Sub txtPersonalMisc_LostFocus(sender As Object, e As EventArgs) Handles txtPersonalMisc.LostFocus
        Sum_Personal(txtPersonalMisc)
    End Sub
    Private Sub txtPersonalMascota_GotFocus(sender As Object, e As EventArgs) Handles txtPersonalMascota.GotFocus
        txtPersonalMascota.BackColor = Color.Yellow
    End Sub
    Private Sub txtPersonalMascota_LostFocus(sender As Object, e As EventArgs) Handles txtPersonalMascota.LostFocus
        Sum_Personal(txtPersonalMascota)
    End Sub
    Private Sub txtPersonalOtro_GotFocus(sender As Object, e As EventArgs) Handles txtPersonalOtro.GotFocus
        txtPersonalOtro.BackColor = Color.Yellow
    End Sub
    Private Sub txtPersonalOtro_LostFocus(sender As Object, e As EventArgs) Handles txtPersonalOtro.LostFocus
        Sum_Personal(txtPersonalOtro)
    End Sub
    Private Sub txtSeguroVida_TextChanged(sender As Object, e As EventArgs) Handles txtSeguroVida.TextChanged
    End Sub

    ''' <summary>
    ''' Warns only when the remaining amount is strictly below zero. Zero or positive values pass
    ''' silently, and the check runs on every text change, including those made by LoadData.
    ''' </summary>
    Private Sub txtRemanente_TextChanged(sender As Object, e As EventArgs) Handles txtRemanente.TextChanged
        If CDec(txtRemanente.Text) < 0 Then
            MsgBox("La cantidad presupuestada es mayor al ingreso.  Favor revisar el ingreso o la cantidad presupuestada", MsgBoxStyle.Critical, "Error: Presupuesto Invalido")
        End If
    End Sub

    ''' <summary>
    ''' Blinks one of two pointers on each tick by flipping Visible. picPointLeft blinks while
    ''' income is zero, and picPointLeft2 blinks once income is positive. A negative income flips
    ''' neither.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            If CDec(Me.txtIngreso.Text) = 0 Then
                Me.picPointLeft.Visible = Not Me.picPointLeft.Visible
            End If
            If CDec(Me.txtIngreso.Text) > 0 Then
                Me.picPointLeft2.Visible = Not Me.picPointLeft2.Visible
            End If

        Catch ex As Exception
            Me.picPointLeft.Visible = Not Me.picPointLeft.Visible
        End Try

    End Sub

    ''' <summary>
    ''' Any edit hides the first pointer, but the next tick turns it back on if the income still
    ''' converts to zero.
    ''' </summary>
    Private Sub txtIngreso_TextChanged(sender As Object, e As EventArgs) Handles txtIngreso.TextChanged
        Me.picPointLeft.Visible = False
    End Sub

    ''' <summary>
    ''' Writes a new month: one summary row, one detail row per text box found in pnlPresup, and
    ''' twelve category rows.
    ''' </summary>
    Private Sub InsertData()
        ' One transaction wraps these statements. A failure leaves none of the rows in the
        ' database, since closing the connection rolls back what was not committed.
        Dim objInsertConnection As New SqlConnection
        Try
            objInsertConnection.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            objInsertConnection.Open()
            Dim objTransaction As SqlTransaction = objInsertConnection.BeginTransaction()
            ' No column list is given, so PRESUPUESTOSUMMARY's columns must run month key, income,
            ' budgeted, remaining. The three amounts are placed into the statement as converted
            ' decimals rather than as parameters.
            Dim strSQL As String = "INSERT INTO PRESUPUESTOSUMMARY VALUES (" & _
                "'" & CStr(Year(Today)) & CStr(Month(Today)) & "'," & _
                CDec(Me.txtIngreso.Text) & "," & _
                CDec(Me.txtPresupuestado.Text) & "," & _
                CDec(Me.txtRemanente.Text) & ")"


            Dim SQLInsertCommand As New SqlCommand(strSQL, objInsertConnection, objTransaction)
            SQLInsertCommand.ExecuteNonQuery()

            ' The IDs count down from these starting values. The first group box found is category
            ' 12, and its first text box is subcategory 68. The subcategory keeps counting across
            ' groups and is not reset per group. For example, a first group with four boxes takes
            ' subcategories 68 to 65 under category 12, and the next group starts at 64 under
            ' category 11. Reordering controls on the panel changes which IDs the values are
            ' stored under.
            Dim CategoriaID As Integer = 12
            Dim SubCategoriaID As Integer = 68
            ' Controls that are not group boxes, and controls inside a group that are not text
            ' boxes, are skipped and consume no ID.
            For Each groupbox In pnlPresup.Controls
                If TypeOf groupbox Is GroupBox Then
                    For Each txtbox In groupbox.controls
                        If TypeOf txtbox Is TextBox Then
                            strSQL = "INSERT INTO PRESUPUESTODETAIL VALUES (" & _
                             "'" & CStr(Year(Today)) & CStr(Month(Today)) & "'," & _
                           CategoriaID & "," & _
                           SubCategoriaID & "," & _
                             "@Presupuestado)"

                            SQLInsertCommand = New SqlCommand(strSQL, objInsertConnection, objTransaction)
                            ' The budgeted amount travels as a parameter, converted from the box's
                            ' text exactly as typed.
                            SQLInsertCommand.Parameters.AddWithValue("@Presupuestado", CDec(txtbox.text))
                            SQLInsertCommand.ExecuteNonQuery()
                            SubCategoriaID -= 1
                        End If
                    Next
                    CategoriaID -= 1
                End If
            Next

            ' The category totals come from the twelve total boxes rather than from the detail
            ' rows just written. Each ID from 1 to 12 is mapped to its total box by the If chain
            ' below.
            Dim strTotal As String = ""
            For CategoriaID = 1 To 12
                ' @Total appears twice, so a new category row starts with both of those positional
                ' columns holding the same total.
                strSQL = "INSERT INTO PRESUPUESTOSUMMARYCATEGORY VALUES(" & _
                               "'" & CStr(Year(Today)) & CStr(Month(Today)) & "'," & _
                               CategoriaID & ",@Total,@Total)"

                If CategoriaID = 1 Then strTotal = Me.txtCaridadTotal.Text
                If CategoriaID = 2 Then strTotal = Me.txtAhorroTotal.Text
                If CategoriaID = 3 Then strTotal = Me.txtCasaTotal.Text
                If CategoriaID = 4 Then strTotal = Me.txtComidaTotal.Text
                If CategoriaID = 5 Then strTotal = Me.txtUtilidadTotal.Text
                If CategoriaID = 6 Then strTotal = Me.txtTransportTotal.Text
                If CategoriaID = 7 Then strTotal = Me.txtRopaTotal.Text
                If CategoriaID = 8 Then strTotal = Me.txtSaludTotal.Text
                If CategoriaID = 9 Then strTotal = Me.txtSeguroTotal.Text
                If CategoriaID = 10 Then strTotal = Me.txtTarjetaTotal.Text
                If CategoriaID = 11 Then strTotal = Me.txtEducacionTotal.Text
                If CategoriaID = 12 Then strTotal = Me.txtPersonalTotal.Text
                SQLInsertCommand = New SqlCommand(strSQL, objInsertConnection, objTransaction)
                SQLInsertCommand.Parameters.AddWithValue("@Total", CDec(strTotal))
                SQLInsertCommand.ExecuteNonQuery()
            Next
            ' Commit is reached only after every summary, detail and category insert has
            ' succeeded. Any exception before this point skips it.
            objTransaction.Commit()

            MsgBox("Su presupuesto fue creado exitosamente", MsgBoxStyle.Information, "Exito: Presupuesto Creado")

        Catch ex As Exception
            ' The full exception text is shown first, followed by a general failure notice.
            MsgBox(ex.ToString)
            MsgBox("Hubo un problema creando su presupuesto", MsgBoxStyle.Critical, "Error: Hubo un problema")
        Finally
            ' Runs on both success and failure. Closing the connection without a commit discards
            ' the pending inserts.
            objInsertConnection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Rewrites an existing month. The summary is updated by month key, and detail rows are matched
    ''' by the same countdown IDs used in InsertData. The category rows then get new budgets and
    ''' recomputed remaining amounts.
    ''' </summary>
    Private Sub UpdateData()
        ' As in InsertData, one transaction wraps the updates, so a failure changes no row.
        Dim objUpdateConnection As New SqlConnection
        Try
            objUpdateConnection.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            objUpdateConnection.Open()
            Dim objTransaction As SqlTransaction = objUpdateConnection.BeginTransaction()
            Dim strSQL As String = "UPDATE PRESUPUESTOSUMMARY SET INGRESOMENSUAL =  " & CDec(Me.txtIngreso.Text) & ", " & _
                                                                         "PRESUPUESTOTOTAL = " & CDec(Me.txtPresupuestado.Text) & ", " & _
                                                                         "INGRESOREMANENTE = " & CDec(Me.txtRemanente.Text) & " " & _
                                                                         "WHERE MonthYear = '" & CStr(Year(Today)) & CStr(Month(Today)) & "'"


            Dim SQLUpdateCommand As New SqlCommand(strSQL, objUpdateConnection, objTransaction)
            SQLUpdateCommand.ExecuteNonQuery()

            ' Uses the same 12/68 countdown and panel walk as InsertData. If the panel's controls
            ' are in a different order than when the month was inserted, values land on different
            ' subcategories. An ID pair with no stored row updates nothing and raises no error.
            Dim CategoriaID As Integer = 12
            Dim SubCategoriaID As Integer = 68
            Dim strTextvalue As String
            For Each groupbox In pnlPresup.Controls
                If TypeOf groupbox Is GroupBox Then
                    For Each txtbox In groupbox.controls
                        If TypeOf txtbox Is TextBox Then
                            ' Thousands separators are removed before conversion, so "1,250.00"
                            ' becomes "1250.00".
                            strTextvalue = Replace(txtbox.text, ",", "")
                            strSQL = "UPDATE PRESUPUESTODETAIL SET PRESUPUESTADO =@Presupuestado" & " " & _
                                                                             "WHERE MonthYear = '" & CStr(Year(Today)) & CStr(Month(Today)) & "'" & _
                                                                             " and CategoriaID =" & CategoriaID & _
                                                                             " and subCategoriaID =" & SubCategoriaID
                            SQLUpdateCommand = New SqlCommand(strSQL, objUpdateConnection, objTransaction)
                            SQLUpdateCommand.Parameters.AddWithValue("@Presupuestado", CDec(strTextvalue))
                            SQLUpdateCommand.ExecuteNonQuery()
                            SubCategoriaID -= 1
                        End If
                    Next
                    CategoriaID -= 1
                End If
            Next

            Dim strTotal As String = ""
            For CategoriaID = 1 To 12
                strSQL = "UPDATE PRESUPUESTOSUMMARYCATEGORY SET Presupuesto = @Total" & _
                                " WHERE CategoryID = " & CategoriaID & _
                                " AND MonthYear = '" & CStr(Year(Today)) & CStr(Month(Today)) & "'"

                ' The total boxes get the same comma stripping as the detail boxes.
                If CategoriaID = 1 Then strTotal = Replace(txtCaridadTotal.Text, ",", "")
                If CategoriaID = 2 Then strTotal = Replace(txtAhorroTotal.Text, ",", "")
                If CategoriaID = 3 Then strTotal = Replace(txtCasaTotal.Text, ",", "")
                If CategoriaID = 4 Then strTotal = Replace(txtComidaTotal.Text, ",", "")
                If CategoriaID = 5 Then strTotal = Replace(txtUtilidadTotal.Text, ",", "")
                If CategoriaID = 6 Then strTotal = Replace(txtTransportTotal.Text, ",", "")
                If CategoriaID = 7 Then strTotal = Replace(txtRopaTotal.Text, ",", "")
                If CategoriaID = 8 Then strTotal = Replace(txtSaludTotal.Text, ",", "")
                If CategoriaID = 9 Then strTotal = Replace(txtSeguroTotal.Text, ",", "")
                If CategoriaID = 10 Then strTotal = Replace(txtTarjetaTotal.Text, ",", "")
                If CategoriaID = 11 Then strTotal = Replace(txtEducacionTotal.Text, ",", "")
                If CategoriaID = 12 Then strTotal = Replace(txtPersonalTotal.Text, ",", "")
                SQLUpdateCommand = New SqlCommand(strSQL, objUpdateConnection, objTransaction)
                SQLUpdateCommand.Parameters.AddWithValue("@Total", CDec(strTotal))
                SQLUpdateCommand.ExecuteNonQuery()
            Next
            ' Recomputes each category's remaining amount for this month as its budget minus the
            ' sum of that category's Gastos rows. The left join plus IsNULL turns a category with
            ' no expenses into 0 spent. For example, a budget of 500 with expenses of 120 and 80
            ' gives 300, and with no expenses it stays 500. This runs after the category loop, so
            ' it subtracts from the budgets just written.
            strSQL = "Update PSC" & _
                            " Set PSC.Remanente = PSC.Presupuesto - " & _
                            " IsNULL(Gastos,0) " & _
                            " From PresupuestoSummaryCategory PSC" & _
                            " Left Join (SELECT" & vbTab & "MonthYear," & _
                            " CategoryID,sum(Gasto) as Gastos" & _
                            " From Gastos " & _
                            " GROUP BY" & vbTab & "MonthYear," & _
                            " CategoryID ) as STGastos " & _
                            " on  PSC.MonthYear" & vbTab & "= STGastos.MonthYear and PSC.CategoryID = STGastos.CategoryID" & _
                            " Where PSC.MonthYear = '" & CStr(Year(Today)) & CStr(Month(Today)) & "'"
            SQLUpdateCommand = New SqlCommand(strSQL, objUpdateConnection, objTransaction)
            SQLUpdateCommand.ExecuteNonQuery()
            ' Commit covers the summary, the detail and category updates, and the remaining
            ' recompute together.
            objTransaction.Commit()
            MsgBox("Su presupuesto fue actualizado exitosamente", MsgBoxStyle.Information, "Informacion: Exito Presupuesto Creado")

        Catch ex As Exception
            MsgBox(ex.ToString)
            MsgBox("Hubo un problema creando su presupuesto", MsgBoxStyle.Critical, "Error: Hubo un problema")
        Finally
            objUpdateConnection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Fills the form from the stored month. If there is no summary row for the month key, nothing
    ''' else runs and the form keeps its designer values.
    ''' </summary>
    Private Sub LoadData(sender As Object, e As EventArgs)
        Dim objconnection As New SqlConnection
        Try
            objconnection.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            objconnection.Open()
            Dim strSQL As String = "SELECT IngresoMensual, PresupuestoTotal, IngresoRemanente" & _
                                    " From PresupuestoSummary" & _
                                    " Where MonthYear = " & CStr(Year(Today)) & CStr(Month(Today))

            Dim SqlSelectCommand As New SqlCommand(strSQL, objconnection)
            Dim SqlDataAdapt As New SqlDataAdapter(SqlSelectCommand)
            Dim SqlData As New DataTable
            SqlDataAdapt.Fill(SqlData)
            Dim SqlDataRow As DataRow
            If SqlData.Rows.Count > 0 Then
                SqlDataRow = SqlData.Rows(0)
                Me.txtIngreso.Text = SqlDataRow(0).ToString
                Me.txtPresupuestado.Text = SqlDataRow(1).ToString
                Me.txtRemanente.Text = SqlDataRow(2).ToString

                ' Sorting by category, then subcategory, both descending, replays rows in the same
                ' 12/68 countdown order used when saving. The nth text box in the panel walk
                ' therefore receives the nth row. If the rows run out first, reading column 0
                ' throws and control goes to the Catch.
                strSQL = "Select Presupuestado" & _
                            " FROM PresupuestoDetail" & _
                            " WHERE MonthYear = '" & CStr(Year(Today)) & CStr(Month(Today)) & "'" & _
                            " ORDER BY CategoriaID desc, SubCategoriaID desc"

                SqlSelectCommand = New SqlCommand(strSQL, objconnection)
                Dim SqlReader As SqlDataReader = SqlSelectCommand.ExecuteReader
                For Each groupbox In pnlPresup.Controls
                    If TypeOf groupbox Is GroupBox Then
                        For Each txtbox In groupbox.controls
                            If TypeOf txtbox Is TextBox Then
                                SqlReader.Read()
                                txtbox.text = SqlReader(0).ToString
                            End If
                        Next
                    End If
                Next
                SqlReader.Close()


                ' Category totals are summed from the stored detail rows, one row per category in
                ' ascending order.
                strSQL = "SELECT CategoriaID, SUM(Presupuestado)" & _
                            " From PresupuestoDetail" & _
                            " WHERE MonthYear ='" & CStr(Year(Today)) & CStr(Month(Today)) & "'" & _
                            " Group by CategoriaID" & _
                            " Order by 1 "


                SqlSelectCommand = New SqlCommand(strSQL, objconnection)
                SqlReader = SqlSelectCommand.ExecuteReader
                ' CategoryNumber counts result rows, not stored IDs. When all twelve categories
                ' have detail rows, row n is category n. If a category has none, every later total
                ' shifts up one box.
                Dim CategoryNumber As Integer = 1
                Do While SqlReader.Read
                    If CategoryNumber = 1 Then Me.txtCaridadTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 2 Then Me.txtAhorroTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 3 Then Me.txtCasaTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 4 Then Me.txtComidaTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 5 Then Me.txtUtilidadTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 6 Then Me.txtTransportTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 7 Then Me.txtRopaTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 8 Then Me.txtSaludTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 9 Then Me.txtSeguroTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 10 Then Me.txtTarjetaTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 11 Then Me.txtEducacionTotal.Text = SqlReader(1).ToString
                    If CategoryNumber = 12 Then Me.txtPersonalTotal.Text = SqlReader(1).ToString
                    CategoryNumber += 1
                Loop
                SqlReader.Close()
                ' Formatting happens only after all values are loaded. It fires
                ' txtRemanente_TextChanged again on the formatted text.
                Me.txtIngreso.Text = FormatCurrency(Me.txtIngreso.Text)
                Me.txtPresupuestado.Text = FormatCurrency(Me.txtPresupuestado.Text)
                Me.txtRemanente.Text = FormatCurrency(Me.txtRemanente.Text)
                ' Reached only when a saved summary exists. It hands control to the
                ' btnActualizar_Click handler with the Load event's own sender and arguments.
                btnActualizar_Click(sender, e)
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
            MsgBox("Hubo un problema cargando su data de presupuesto", MsgBoxStyle.Critical, "Error: Datos no encontrados")
        Finally
            objconnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Chooses between insert and update for the current month. The choice is made by the presence
    ''' of detail rows, not summary rows.
    ''' </summary>
    Private Sub picSave_Click(sender As Object, e As EventArgs) Handles picSave.Click
        Dim objconnection As New SqlConnection
        Try
            objconnection.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            objconnection.Open()
            Dim strSQLcheckData = "SELECT * FROM PRESUPUESTODETAIL WHERE MONTHYEAR = ('" & CStr(Year(Today)) & CStr(Month(Today)) & "')"


            Dim SqlSelectCommand As New SqlCommand(strSQLcheckData, objconnection)
            Dim SqlReader As SqlDataReader = SqlSelectCommand.ExecuteReader


            Dim SaveBudget As Boolean = True
            ' Only a positive remainder asks for confirmation. Zero or a negative remainder
            ' proceeds without a prompt, and answering No saves nothing.
            If CDec(txtRemanente.Text) > 0 Then
                If MsgBox("El presupuesto remanente debe ser 0.  Desea continuar?", MsgBoxStyle.YesNo, "Confirmar: Desea Continuar?") = MsgBoxResult.No Then
                    SaveBudget = False
                    MsgBox("No se grabo la informacion", MsgBoxStyle.Information, "Informacion: No actualizada")
                End If
            End If

            If SaveBudget Then
                ' The reader is closed before UpdateData, which opens its own connection. In the
                ' other paths the reader is left for this method's Finally to close along with the
                ' connection.
                If SqlReader.HasRows Then
                    SqlReader.Close()
                    UpdateData()
                Else
                    InsertData()
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            MsgBox("favor contactar el administrador", MsgBoxStyle.Critical, "Error: Falla del Sistema")
        Finally
            objconnection.Close()
        End Try



    End Sub

    ''' <summary>
    ''' Populates the form from the database as soon as it loads, so a month already saved reopens
    ''' with its figures.
    ''' </summary>
    Private Sub frmPresupuesto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadData(sender, e)
    End Sub

    ''' <summary>
    ''' The logo and the link label both open the same web address through the operating system's
    ''' shell.
    ''' </summary>
    Private Sub picLogo_Click(sender As Object, e As EventArgs) Handles picLogo.Click
        Process.Start("www.presupuesto-hogar.example")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("www.presupuesto-hogar.example")
    End Sub

End Class
