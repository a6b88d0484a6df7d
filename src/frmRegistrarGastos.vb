' Records expenses against monthly category budgets kept in a local SQL Server database file and
' shows them in a grid by month. On load it fills the category list, the list of month keys and
' the grid for the newest key. Choosing a category fills its subcategories and this month's budget
' and remainder. Registering an expense finds the subcategory ID, inserts the row into Gastos,
' lowers that category's remainder and rebuilds the grid, while deleting one recomputes every
' remainder from the summed expenses. Each handler opens its own connection, and each treats a
' category's ID as its position in cbCategoria plus one.
Imports System.Data.SqlClient

Public Class frmRegistrarGastos

    Private conn As New SqlConnection("")
    Private CategoryID As Integer
    Private SubCategoryID As Integer
    ''' <summary>
    ''' Both loadGrid and loadmonths point this source at their latest table, and the grid is bound
    ''' to it only once loadGrid gets rows.
    ''' </summary>
    Public bindingSourceGrid As New BindingSource

    ''' <summary>
    ''' Set to True only at the end of a successful Load, so month changes raised while cbMes is
    ''' being bound and cleared during Load are ignored.
    ''' </summary>
    Private Loaded As Boolean = False

    Private Sub picExit_Click(sender As Object, e As EventArgs) Handles picExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Turns a month number into the grid heading; 3 gives "Gastos de Marzo", and any number
    ''' outside 1 to 12 keeps the default "Gastos del mes".
    ''' </summary>
    Private Function UpdateLabel(MonthNumber As Integer) As String

        Dim rtnMonth As String = "Gastos del mes"
        Try

            Select Case MonthNumber
                Case 1
                    rtnMonth = "Gastos de Enero"
                Case 2
                    rtnMonth = "Gastos de Febrero"
                Case 3
                    rtnMonth = "Gastos de Marzo"
                Case 4
                    rtnMonth = "Gastos de Abril"
                Case 5
                    rtnMonth = "Gastos de Mayo"
                Case 6
                    rtnMonth = "Gastos de Junio"
                Case 7
                    rtnMonth = "Gastos de Julio"
                Case 8
                    rtnMonth = "Gastos de Agosto"
                Case 9
                    rtnMonth = "Gastos de Septiembre"
                Case 10
                    rtnMonth = "Gastos de Octubre"
                Case 11
                    rtnMonth = "Gastos de Noviembre"
                Case 12
                    rtnMonth = "Gastos de Diciembre"
            End Select
        Catch ex As Exception

        End Try

        Return rtnMonth

    End Function

    ''' <summary>
    ''' Fills a fresh table from the query and hands it to bindingSourceGrid before checking for
    ''' rows. Once the grid is bound to that source, an empty result still reaches the grid through
    ''' it; before that, an empty result leaves the grid unbound.
    ''' </summary>
    Private Sub loadGrid(ByVal SqlCmd As String)

        Dim conn As New SqlConnection()
        Try
            conn.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            conn.Open()

            Dim Adapter As New SqlDataAdapter(SqlCmd, conn)
            Dim Dt As New DataTable

            Adapter.Fill(Dt)
            bindingSourceGrid.DataSource = Dt

            If Dt.Rows.Count > 0 Then

                DataGridView1.DataSource = bindingSourceGrid

                ' Column 4 is the subcategory in the layout described at the double-click handler,
                ' so the result needs at least five columns.
                DataGridView1.AutoResizeColumn(4)

            End If

        Catch ex As Exception
            ' The full exception text is shown and the grid keeps whatever it had.
            MsgBox(ex.ToString())
        Finally
            conn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Binds the month keys to cbMes. It also points bindingSourceGrid at this table, which holds
    ''' until loadGrid replaces it.
    ''' </summary>
    Private Sub loadmonths(ByVal sqlcmd As String)

        Dim conn As New SqlConnection()
        Try

            conn.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            conn.Open()

            Dim Adapter As New SqlDataAdapter(sqlcmd, conn)
            Dim Dt As New DataTable

            Adapter.Fill(Dt)
            bindingSourceGrid.DataSource = Dt

            ' Binding selects the first, newest key, and Load reads that text right after to
            ' choose which month the grid shows.
            cbMes.DataSource = Dt
            cbMes.DisplayMember = "MonthYear"
        Catch ex As Exception
            MsgBox(ex.ToString())
        Finally
            conn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Has no Try of its own, so any failure here reaches the Catch in the Load handler. Binding
    ''' cbCategoria raises its SelectedIndexChanged, which fills the subcategories and budget boxes
    ''' for the first category.
    ''' </summary>
    Private Sub loadCategories(ByVal sqlstrcmd As String)

        Dim conn As New SqlConnection()
        conn.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
        conn.Open()

        Dim sqlCmd As New SqlCommand(sqlstrcmd, conn)
        Dim Adapter As New SqlDataAdapter(sqlCmd)

        Dim Dt As New DataTable

        Adapter.Fill(Dt)

        cbCategoria.DataSource = Dt
        cbCategoria.DisplayMember = "Category"
        cbCategoria.ValueMember = "ID"
        dtFecha.Value = Today()

        conn.Close()

    End Sub

    ''' <summary>
    ''' The order matters: the months must be bound before the grid query reads cbMes.Text, and
    ''' Loaded is set last.
    ''' </summary>
    Public Sub frmRegistrarGastos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            loadCategories("SELECT ID, Category From Categoria")

            ' The current month key is always listed, even before it has any expense. UNION drops
            ' it if Gastos already holds it. Keys are Year and Month joined without padding, so
            ' March 2024 is "20243" and December 2024 is "202412": they are sorted by the year,
            ' then by the month as a number, newest first.
            loadmonths("Select MonthYear From (Select '" & Year(Today) & Month(Today) & "' as MonthYear union " &
                "Select Distinct MonthYear From Gastos) as Months Order by SUBSTRING(MonthYear, 1, 4) Desc, CAST(SUBSTRING(MonthYear, 5, 2) AS INT) Desc")

            loadGrid("Select * From vGastosAll Where añomes='" + cbMes.Text + "'")
            ' Clears the shown key after the grid is loaded, so the grid keeps the newest month's
            ' rows while cbMes shows no selection.
            cbMes.Text = ""
            Me.lblGastosDe.Text = UpdateLabel(Month(Today))
            Loaded = True

        Catch ex As Exception
            ' Any failure while loading ends here with its message. Loaded then stays False, so
            ' picking a month never reloads the grid.
            MsgBox(ex.ToString())
            Return
        End Try

    End Sub

    ''' <summary>
    ''' Also called when Enter is pressed in txtCantidad.
    ''' </summary>
    Private Sub picRegistro_Click(sender As Object, e As EventArgs) Handles picRegistro.Click
        Dim SqlStrCmd As String
        Dim conn As New SqlConnection()
        Try
            ' Empty or non-numeric text makes CDec throw an InvalidCastException before the other
            ' checks run. The Catch below then shows the same message.
            If (CDec(txtCantidad.Text) <= 0 Or txtCantidad.Text = "" Or Not IsNumeric(txtCantidad.Text)) Then
                MsgBox("La cantidad debe ser un numero mayor a $0", vbCritical, "Error: Cantidad Invalilda")
                Return
            End If

            ' Single quotes are removed from the description, and the box shows the stripped text.
            txtDescripcion.Text = Replace(txtDescripcion.Text, "'", "")

            conn.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            conn.Open()

            'Get the SubCategoory ID
            SqlStrCmd = "Select ID From SubCategoria Where CATID = " + (cbCategoria.SelectedIndex + 1).ToString + " and SubCategory = @SubCategory"

            ' The subcategory is matched by its displayed name within the category, so the ID
            ' comes from the first row with that name.
            Dim sqlCmd As New SqlCommand(SqlStrCmd, conn)
            sqlCmd.Parameters.AddWithValue("@SubCategory", cbSubCategoria.Text)
            Dim Adapter2 As New SqlDataAdapter(sqlCmd)
            Dim Dt2 As New DataTable
            Adapter2.Fill(Dt2)
            ' If no subcategory matches, this throws and the Catch below shows the error.
            Dim Row As DataRow = Dt2.Rows(0)

            Dim SCID As String
            ' The ID is kept as text and joined straight into the insert below.
            SCID = Row.Item(0).ToString

            'insert new gastos:
            SqlStrCmd = "Insert Into Gastos Values ('" & Year(Today) & Month(Today) & "'," & (cbCategoria.SelectedIndex + 1).ToString &
                "," & SCID & ",@Fecha,@Descripcion,@Cantidad)"
            ' The month key comes from today's date, not from dtFecha, so an expense is always
            ' booked under the current month. The unnamed VALUES list must match the Gastos column
            ' order: month key, category, subcategory, date, description, amount. The date goes as
            ' a date, so the server reads it the same in every culture.
            sqlCmd = New SqlCommand(SqlStrCmd, conn)
            sqlCmd.Parameters.AddWithValue("@Fecha", dtFecha.Value)
            sqlCmd.Parameters.AddWithValue("@Descripcion", txtDescripcion.Text)
            sqlCmd.Parameters.AddWithValue("@Cantidad", CDec(txtCantidad.Text))
            sqlCmd.ExecuteNonQuery()

            ' Lowers the current month's remainder for the category by the amount, so 500 less 120
            ' leaves 380. If no summary row exists for this month and category, no row changes,
            ' but the expense stays inserted.
            SqlStrCmd = "Update PresupuestoSummaryCategory Set Remanente =  Remanente - @Cantidad WHERE MonthYear = '" & Year(Today) & Month(Today) &
                "' and CategoryID = " & (cbCategoria.SelectedIndex + 1).ToString
            sqlCmd = New SqlCommand(SqlStrCmd, conn)
            sqlCmd.Parameters.AddWithValue("@Cantidad", CDec(txtCantidad.Text))
            sqlCmd.ExecuteNonQuery()


            ' From here the grid is bound straight to the new table rather than through
            ' bindingSourceGrid. It is rebuilt for the key cbMes shows, which can differ from the
            ' current month the expense was booked under.
            DataGridView1.DataSource = Nothing
            DataGridView1.Refresh()

            'Rehacer el Grid
            SqlStrCmd = "Select * From vGastosAll Where añomes='" + cbMes.Text + "'"

            sqlCmd = New SqlCommand(SqlStrCmd, conn)
            Dim Adapter As New SqlDataAdapter(sqlCmd)
            Dim Dt As New DataTable

            Adapter.Fill(Dt)
            DataGridView1.DataSource = Dt

            ' Moving back to the first category re-runs cbCategoria_SelectedIndexChanged, which
            ' reloads the subcategories and the budget boxes. When the first category is already
            ' selected the index does not change, so the handler is called directly.
            If cbCategoria.SelectedIndex = 0 Then cbCategoria_SelectedIndexChanged(sender, e)
            cbCategoria.SelectedIndex = 0
            txtCantidad.Text = FormatCurrency(0)

            txtDescripcion.Text = ""
            dtFecha.Value = Today()
            conn.Close()
            txtCantidad.Text = ""

        Catch ex As InvalidCastException
            MsgBox("La cantidad debe ser un numero mayor a $0", vbCritical, "Error: Cantidad Invalilda")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error: Hubo un problema")
        Finally
            conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The ID comes from the first column of the first selected row. With no selected row,
    ''' SelectedRows(0) throws and the general error message is shown.
    ''' </summary>
    Private Sub picBorrar_Click(sender As Object, e As EventArgs) Handles picBorrar.Click

        Try
            Dim PID As String

            ' Obtain the first Selected cell from the grid,
            ' and extract the cell value from the first column

            Dim dr As DialogResult

            PID = DataGridView1.SelectedRows(0).Cells(0).Value.ToString()
            dr = MessageBox.Show("Quiere borrar la transacion (" + PID + ") ?", "Borrar Transacion", MessageBoxButtons.YesNo)

            If dr = DialogResult.Yes Then

                Dim conn As New SqlConnection()
                conn.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
                conn.Open()
                Dim sqlstrcmd As String
                Dim sqlCmd As SqlCommand
                Dim Adapter As SqlDataAdapter
                Dim Dt As DataTable

                sqlstrcmd = " DELETE FROM GASTOS WHERE PID = @PID"
                sqlCmd = New SqlCommand(sqlstrcmd, conn)
                sqlCmd.Parameters.AddWithValue("@PID", PID)
                sqlCmd.ExecuteNonQuery()

                ' Recomputes the remainder of every month and category as budget minus its summed
                ' expenses. A budget of 1000 with expenses of 250 and 150 leaves 600. The left
                ' join gives a category with no expenses its full budget.
                sqlstrcmd = "Update PSC Set PSC.Remanente = PSC.Presupuesto - isnull(Gastos ,0)" +
                    " From PresupuestoSummaryCategory PSC left Join (SELECT	MonthYear, CategoryID,sum(Gasto) as Gastos" +
                    " From Gastos GROUP BY	MonthYear, CategoryID" +
                    " ) as STGastos  on  PSC.MonthYear	= STGastos.MonthYear and PSC.CategoryID = STGastos.CategoryID"

                sqlCmd = New SqlCommand(sqlstrcmd, conn)
                sqlCmd.ExecuteNonQuery()

                DataGridView1.DataSource = Nothing
                DataGridView1.Refresh()

                'Rehacer el Grid
                sqlstrcmd = "Select * From vGastosAll Where añomes='" + cbMes.Text + "'"

                sqlCmd = New SqlCommand(sqlstrcmd, conn)
                Adapter = New SqlDataAdapter(sqlCmd)
                Dt = New DataTable

                Adapter.Fill(Dt)
                DataGridView1.DataSource = Dt
                conn.Close()

            End If

        Catch ex As Exception
            ' Any failure, whether in reading the ID, deleting or reloading, ends with this one
            ' message.
            MsgBox("Hubo un problema borrando la transaccion")
        End Try
    End Sub

    Private Sub picLogo_Click(sender As Object, e As EventArgs) Handles picLogo.Click
        Process.Start("www.budgetapp.example")
    End Sub

    ''' <summary>
    ''' Runs while categories are bound, when the user picks one, and when an expense is registered.
    ''' Category ID is the index plus one, so index 0 reads CATID 1.
    ''' </summary>
    Private Sub cbCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCategoria.SelectedIndexChanged

        Try
            Dim conn As New SqlConnection()
            conn.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            conn.Open()
            Dim sqlstrcmd As String
            Dim sqlCmd As SqlCommand
            Dim Adapter As SqlDataAdapter
            Dim Dt As DataTable

            sqlstrcmd = "SELECT ID, SubCategory From SubCategoria Where CATID = " + (cbCategoria.SelectedIndex + 1).ToString
            sqlCmd = New SqlCommand(sqlstrcmd, conn)
            Adapter = New SqlDataAdapter(sqlCmd)
            Dt = New DataTable

            Adapter.Fill(Dt)
            cbSubCategoria.DataSource = Dt
            cbSubCategoria.DisplayMember = "SubCategory"
            cbSubCategoria.ValueMember = "ID"

            sqlstrcmd = "SELECT Presupuesto, Remanente From PresupuestoSummaryCategory" &
                " Where MonthYear = '" & Year(Today) & Month(Today) & "' and CategoryID = " & (cbCategoria.SelectedIndex + 1).ToString
            sqlCmd = New SqlCommand(sqlstrcmd, conn)
            Adapter = New SqlDataAdapter(sqlCmd)
            Dt = New DataTable

            Adapter.Fill(Dt)
            ' A category with no budget row for this month shows a budget and remainder of zero.
            If Dt.Rows.Count = 0 Then Dt.Rows.Add(0, 0)
            Dim Row As DataRow = Dt.Rows(0)

            ' The values go through text into FormatCurrency, so they are shown in the current
            ' culture's currency format.
            txtPresupuestado.Text = FormatCurrency(Row.Item(0).ToString)
            txtRemanente.Text = FormatCurrency(Row.Item(1).ToString)

            conn.Close()

            'Inicializar txtCantidad
            With txtCantidad
                .Text = ""
                .BackColor = Color.White
            End With

        Catch ex As Exception
            ' Failures are ignored, and the boxes keep the values of the previous category.
            Return
        End Try

    End Sub
    ''' <summary>
    ''' Enter registers the typed amount without leaving the box. That matters because losing focus
    ''' clears it.
    ''' </summary>
    Private Sub txtCantidad_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCantidad.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Call picRegistro_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Entering the box empties it and marks it yellow while an amount is typed.
    ''' </summary>
    Private Sub txtCantidad_GotFocus(sender As Object, e As EventArgs) Handles txtCantidad.GotFocus
        With txtCantidad
            .Text = ""
            .BackColor = Color.Yellow
        End With

    End Sub

    ''' <summary>
    ''' A new subcategory drops any amount already typed.
    ''' </summary>
    Private Sub cbSubCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbSubCategoria.SelectedIndexChanged
        With txtCantidad
            .Text = ""
            .BackColor = Color.White
        End With
    End Sub

    ''' <summary>
    ''' Month keys have a four-digit year followed by an unpadded month. Taking the text after the
    ''' fourth character gives "12" from "202412" and "3" from "20243".
    ''' </summary>
    Private Sub cbMes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbMes.SelectedIndexChanged
        Try
            If Loaded = False Or cbMes.Text = "" Then
                Return
            End If

            'Ajustar "Gastos de" label
            Dim MonthNumber = cbMes.Text
            Dim MonthLen = MonthNumber.Length
            MonthNumber = MonthNumber.Substring(4, MonthLen - 4)

            'Reload the Grid
            loadGrid("select * from vGastosAll Where añomes=" & cbMes.Text)

            ' The month text is converted to Integer to pick the heading.
            lblGastosDe.Text = UpdateLabel(MonthNumber)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Fills the shared frmGastosEdit instance from the current row and shows it modally. Nothing
    ''' reloads the grid after the dialog closes.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

        'Open Gastos Edit Form, and pass to it the values, so it can be displayed


        With frmGastosEdit
            ' The column positions follow vGastosAll: 0 PID, 2 date, 3 category, 4 subcategory,
            ' 5 amount, 6 description.
            Dim CurrRow = DataGridView1.CurrentRow.Index
            .PID = DataGridView1.Item(0, CurrRow).Value.ToString
            .Fecha = DataGridView1.Item(2, CurrRow).Value.ToString
            .Categoria = DataGridView1.Item(3, CurrRow).Value.ToString
            .SubCategoria = DataGridView1.Item(4, CurrRow).Value.ToString
            .txtDescripcion.Text = DataGridView1.Item(6, CurrRow).Value.ToString
            .txtCantidad.Text = DataGridView1.Item(5, CurrRow).Value.ToString

            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Leaving the box discards whatever was typed and restores the white background.
    ''' </summary>
    Private Sub txtCantidad_LostFocus(sender As Object, e As EventArgs) Handles txtCantidad.LostFocus
        With txtCantidad
            .Text = ""
            .BackColor = Color.White
        End With
    End Sub

End Class
