' Edits one existing expense row, identified by the PID field the caller sets along with
' Categoria, SubCategoria and Fecha before the form loads. Loading binds the category list,
' selects the given category and subcategory, and sets the date. Changing the category rebinds the
' subcategory list. Clicking the register picture checks the amount, resolves the subcategory ID,
' updates the Gastos row, recomputes every budget remainder, reloads frmRegistrarGastos and
' closes. Each handler opens and closes its own LocalDB connection.
Imports System.Data.SqlClient

Public Class frmGastosEdit
    Public Categoria As String
    Public SubCategoria As String
    Public PID As String
    Public Fecha As String
    Public Remanente As String

    ''' <summary>
    ''' Binds cbCategoria to the query result, showing Category and keeping ID as the value, then
    ''' resets the date picker to today.
    ''' </summary>
    Private Sub loadCategories(sqlstrcmd As String)


        Dim connection As New SqlConnection
        connection.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
        connection.Open()
        'Cargar Combo Box con Categorias

        Dim com As New SqlCommand(sqlstrcmd, connection)
        Dim da As New SqlDataAdapter(com)
        Dim dt As New DataTable


        da.Fill(dt)
        cbCategoria.DataSource = dt
        cbCategoria.DisplayMember = "Category"
        cbCategoria.ValueMember = "ID"


        dtFecha.Value = Today
        connection.Close()
    End Sub

    Private Sub picRegistro_Click(sender As Object, e As EventArgs) Handles picRegistro.Click
        'Registrar la Transaccion de Gasto

        Dim connection As New SqlConnection
        Try


            'Comprobar que los datos esten bien llenados

            If CDec(txtCantidad.Text) <= 0 Or txtCantidad.Text = "" Or Not (IsNumeric(txtCantidad.Text)) Then
                MsgBox("La cantidad debe ser un numero mayor a $0", vbCritical, "Error: Cantidad Invalilda")
            Else

                ' Apostrophes are stripped before saving, so "it's" is stored as "its".
                txtDescripcion.Text = Replace(txtDescripcion.Text, "'", "")

                connection.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
                connection.Open()

                Dim sqlstrcmd As String
                ' The category ID is the combo position plus one, so the second listed category
                ' (index 1) queries CATID = 2, paired with the subcategory text.
                sqlstrcmd = "Select ID From SubCategoria Where CATID = " & cbCategoria.SelectedIndex + 1 & " and SubCategory = @SubCategory"

                Dim com As New SqlCommand(sqlstrcmd, connection)
                com.Parameters.AddWithValue("@SubCategory", cbSubCategoria.Text)
                Dim da As New SqlDataAdapter(com)
                Dim dt As New DataTable
                da.Fill(dt)
                ' When several subcategories share the name, the first returned row supplies the
                ' ID.
                Dim rw As DataRow = dt.Rows(0)
                Dim SubCategID As String = rw.Item(0).ToString

                ' MonthYear is left as it is, so the expense stays in the month it was booked under.
                ' The date goes as a date, so the server reads it the same in every culture.
                sqlstrcmd = "Update Gastos set CategoryID =" & cbCategoria.SelectedIndex + 1 & ", SubCategoryID = " & SubCategID & ", Fecha = @Fecha, Descripcion = @Descripcion, Gasto = @Gasto WHERE PID = @PID"
                com = New SqlCommand(sqlstrcmd, connection)
                com.Parameters.AddWithValue("@Fecha", dtFecha.Value)
                com.Parameters.AddWithValue("@Descripcion", txtDescripcion.Text)
                com.Parameters.AddWithValue("@Gasto", CDec(txtCantidad.Text))
                com.Parameters.AddWithValue("@PID", PID)
                com.ExecuteNonQuery()
                ' Sets Remanente on every summary row, not just the edited one, to Presupuesto
                ' minus that month and category's summed Gasto. With Presupuesto 500 and expenses
                ' of 120 and 80, Remanente becomes 300. With no expenses, the left join yields
                ' NULL, isnull turns it into 0, and Remanente equals Presupuesto.
                sqlstrcmd = "Update PSC Set PSC.Remanente = PSC.Presupuesto - isnull(Gastos ,0) " &
"From PresupuestoSummaryCategory PSC " &
"left Join " &
"(SELECT	MonthYear, CategoryID,sum(Gasto) as Gastos " &
"From Gastos GROUP BY	MonthYear, CategoryID ) as STGastos " &
" on  PSC.MonthYear	= STGastos.MonthYear and PSC.CategoryID = STGastos.CategoryID"
                com = New SqlCommand(sqlstrcmd, connection)
                com.ExecuteNonQuery()
            End If


            ' This runs outside the If, so the list form reloads even when the amount was
            ' rejected.
            frmRegistrarGastos.frmRegistrarGastos_Load(sender, e)
        Catch ex As InvalidCastException
            ' Non-numeric amounts land here, since Or evaluates CDec before IsNumeric.
            MsgBox("La cantidad debe ser un numero mayor a $0", vbCritical, "Error: Cantidad Invalilda")
        Catch ex As Exception
            ' Any other failure, such as a subcategory with no matching row at Rows(0), shows its
            ' own message.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error: Hubo un problema")
        Finally
            connection.Close()
        End Try

        ' The form closes after every click, including failed ones, so a rejected amount discards
        ' the edit.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub frmGastosEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        loadCategories("SELECT ID, Category From Categoria")
        ' Categories must be bound before this search. Selecting one raises SelectedIndexChanged,
        ' which binds the subcategories the next line searches. A name not found gives -1, which
        ' leaves nothing selected.
        cbCategoria.SelectedIndex = cbCategoria.FindStringExact(Categoria)
        cbSubCategoria.SelectedIndex = cbSubCategoria.FindStringExact(SubCategoria)
        ' The expense's own date replaces the one loadCategories set.
        dtFecha.Value = CDate(Fecha)
    End Sub

    Private Sub cbCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCategoria.SelectedIndexChanged

        'Cargar las subcategorias ligadas a la categoria seleccionada
        Dim connection As New SqlConnection
        Try


            connection.ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"
            connection.Open()
            Dim sqlstrcmd As String
            ' Subcategories use the same position-plus-one category ID as the update.
            sqlstrcmd = "SELECT ID, SubCategory From SubCategoria Where CATID = " & cbCategoria.SelectedIndex + 1
            Dim com As New SqlCommand(sqlstrcmd, connection)
            Dim da As New SqlDataAdapter(com)
            Dim dt As New DataTable


            da.Fill(dt)
            cbSubCategoria.DataSource = dt
            cbSubCategoria.DisplayMember = "SubCategory"
            cbSubCategoria.ValueMember = "ID"

            'Cargar Estatus de Presupuesto asignado y Remanente del Mes y Año actual


            sqlstrcmd = "SELECT Presupuesto, Remanente From PresupuestoSummaryCategory Where MonthYear = '" & Year(Today) & Month(Today) & "' and CategoryID = " & cbCategoria.SelectedIndex + 1
            com = New SqlCommand(sqlstrcmd, connection)
            da = New SqlDataAdapter(com)
            dt = New DataTable
            da.Fill(dt)
            ' A category without a summary row for the current month makes Rows(0) throw. The
            ' empty Catch absorbs this after the subcategory list is already bound.
            Dim rw As DataRow = dt.Rows(0)
            connection.Close()

        Catch ex As Exception

        Finally
            connection.Close()
        End Try
    End Sub

End Class
