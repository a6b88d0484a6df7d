Imports Wellaro

''' <summary>
''' Checks the expense screen, its edit dialog and the report window against a database seeded
''' straight through SaveBudget and AddExpense. OnExpenses opens Registrar Gastos from the main
''' window through Run, runs a test's steps on it, closes it, and passes later windows to the given
''' dialog handlers in order. Results are read back from window titles, from the controls, and from
''' the tables, which Rows and Grid flatten to strings so that whole arrays can be compared.
''' </summary>
Public Class ExpenseTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance per test, so each test starts on its own empty database folder
    ''' and no rows carry over.
    ''' </summary>
    Public Sub New()
        UseNewDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeWindows()
    End Sub

    ''' <summary>September and October of last year: keys that sort wrongly as text (20259, 202510).</summary>
    Private Shared ReadOnly LastSeptember As String = CStr(Year(Today) - 1) & "9"
    Private Shared ReadOnly LastOctober As String = CStr(Year(Today) - 1) & "10"

    Private Shared Function Months(list As ComboBox) As String()
        ' Keeps the list's own order, which the tests check is newest month first.
        Return list.Items.Cast(Of DataRowView)().Select(Function(m) m("MonthYear").ToString()).ToArray()
    End Function

    Private Shared Sub AddExpense(month As String, category As Integer, subCategory As Integer, description As String, amount As Decimal)
        ' The fixed date lets the edit test check that editing keeps an expense's date.
        Exec("INSERT INTO Gastos (MonthYear, CategoryID, SubCategoryID, Fecha, Descripcion, Gasto) VALUES (@p0, @p1, @p2, '1/1/2026', @p3, @p4)", month, category, subCategory, description, amount)
    End Sub

    Private Shared Function Rows(sql As String, ParamArray values As Object()) As String()
        ' Joins each row's values with ":", so CategoryID 2 and Remanente 225 become "2:225".
        Return Query(sql, values).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(":", r.ItemArray)).ToArray()
    End Function

    Private Shared Function Grid(screen As frmRegistrarGastos) As String()
        ' The grid's placeholder row for new entries is skipped; each row becomes
        ' Descripcion:Gasto.
        Return screen.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Descripcion").Value) & ":" & CStr(r.Cells("Gasto").Value)).ToArray()
    End Function

    ''' <summary>Picks a month key from a screen's month list, as the user does.</summary>
    Private Shared Sub PickMonth(months As ComboBox, key As String)
        ' Setting SelectedIndex raises the list's selection events as a user's pick does; an
        ' unknown key gives -1, which clears the selection.
        months.SelectedIndex = months.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(m) m("MonthYear").ToString() = key)
    End Sub

    ''' <summary>Opens Registrar Gastos from the main window and runs the steps on it.</summary>
    Private Shared Function OnExpenses(steps As Action(Of frmRegistrarGastos), ParamArray dialogs As Action(Of Form)()) As List(Of String)
        ' The expense screen's title is always the first entry of the returned list; closing it
        ' after the steps lets the click that opened it finish.
        Using main As New frmMain
            Return Run(Sub() Click(main.picGastos),
                       New Action(Of Form)() {Sub(w)
                                                  steps(CType(w, frmRegistrarGastos))
                                                  w.Close()
                                              End Sub}.Concat(dialogs).ToArray())
        End Using
    End Function

    <Fact>
    Public Sub RegistrarGastosAndVerReportes_AreRefusedWhileTheMonthHasNoBudget()
        Using main As New frmMain
            ' No budget was saved, so both clicks meet the same refusal message, which Run closes.
            Dim titles = Run(Sub() Click(main.picGastos))
            titles.AddRange(Run(Sub() Click(main.picReportes)))

            Assert.Equal({"No existe Presupuesto", "No existe Presupuesto"}, titles)
        End Using
    End Sub

    <Fact>
    Public Sub Register_WithEnterOrThePencil_SavesTheExpenseAndItsDate_LowersTheRemainder_AndListsIt()
        ' Subcategory 4 is in category 2 and subcategory 2 in category 1, so category 2 has 300
        ' budgeted and category 1 has 100.
        SaveBudget(ThisMonth, 1000, (4, 300), (2, 100))
        Dim seen As New List(Of String)
        Dim titles = OnExpenses(Sub(screen)
                                    screen.cbCategoria.SelectedIndex = 1
                                    ' Read before anything is spent, so budget and remainder are
                                    ' both $300.00.
                                    seen.AddRange({screen.cbSubCategoria.Text, screen.txtPresupuestado.Text, screen.txtRemanente.Text})
                                    screen.txtDescripcion.Text = "Emergencia"
                                    screen.txtCantidad.Text = "75"
                                    ' Enter in the amount box registers the same way as clicking
                                    ' the pencil.
                                    Press(screen.txtCantidad, Keys.Enter)
                                    screen.cbCategoria.SelectedIndex = 0
                                    screen.cbSubCategoria.SelectedIndex = 1
                                    screen.txtDescripcion.Text = "Iglesia"
                                    screen.txtCantidad.Text = "40.50"
                                    Click(screen.picRegistro)
                                    ' Category 1's remainder after the second expense: 100 - 40.50
                                    ' = $59.50.
                                    seen.Add(screen.txtRemanente.Text)
                                    seen.AddRange(Grid(screen))
                                End Sub)

        Assert.Equal({"Registrar Gastos"}, titles)
        Assert.Equal({"Fondo de Emergencia", "$300.00", "$300.00", "$59.50", "Emergencia:75", "Iglesia:40.5"}, seen)
        Dim stored = ":" & Today.ToString("yyyy-MM-dd")
        Assert.Equal({ThisMonth & ":2:4:Emergencia:75" & stored, ThisMonth & ":1:2:Iglesia:40.5" & stored}, Rows("SELECT MonthYear, CategoryID, SubCategoryID, Descripcion, Gasto, date(Fecha) FROM Gastos ORDER BY PID"))
        ' Category 1: 100 - 40.5 = 59.5; category 2: 300 - 75 = 225. CategoryID < 3 keeps only the
        ' two categories touched.
        Assert.Equal({"1:59.5", "2:225"}, Rows("SELECT CategoryID, Remanente FROM PresupuestoSummaryCategory WHERE CategoryID < 3 ORDER BY 1"))
    End Sub

    <Fact>
    Public Sub Register_RefusesAnEmptyNotNumericOrZeroAmount()
        SaveBudget(ThisMonth, 1000, (4, 300))
        Dim titles = OnExpenses(Sub(screen)
                                    ' Each refused amount shows one error message, so three are
                                    ' expected after the screen's title.
                                    For Each amount In {"", "diez", "0"}
                                        screen.txtCantidad.Text = amount
                                        Click(screen.picRegistro)
                                    Next
                                End Sub)

        Assert.Equal({"Registrar Gastos", "Error: Cantidad Invalilda", "Error: Cantidad Invalilda", "Error: Cantidad Invalilda"}, titles)
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Gastos"))
    End Sub

    <Fact>
    Public Sub AnotherMonth_FromTheNewestFirstList_ReloadsTheGridAndTheLabel()
        SaveBudget(ThisMonth, 1000, (4, 300))
        ' Only this month has a budget, so the screen can open; the other three months exist only
        ' through their expenses.
        AddExpense(ThisMonth, 2, 4, "Este mes", 10)
        AddExpense("20243", 4, 15, "Marzo", 20)
        AddExpense(LastSeptember, 4, 15, "Septiembre", 5)
        AddExpense(LastOctober, 4, 15, "Octubre", 5)
        Dim seen As New List(Of String)
        OnExpenses(Sub(screen)
                       seen.AddRange(Months(screen.cbMes))
                       seen.AddRange(Grid(screen))
                       PickMonth(screen.cbMes, "20243")
                       seen.Add(screen.lblGastosDe.Text)
                       seen.AddRange(Grid(screen))
                   End Sub)

        ' As text LastSeptember would sort above LastOctober, so their order here shows that the
        ' list sorts by date. Picking 20243 shows that month's expense and names the month in the
        ' label.
        Assert.Equal({ThisMonth, LastOctober, LastSeptember, "20243", "Este mes:10", "Gastos de Marzo", "Marzo:20"}, seen)
    End Sub

    <Fact>
    Public Sub Delete_TheSelectedRowAfterConfirming_AndRecomputesTheRemainders()
        SaveBudget(ThisMonth, 1000, (4, 300))
        ' AddExpense bypasses the screen, so category 2's stored remainder is still its full 300
        ' before the delete.
        AddExpense(ThisMonth, 2, 4, "Primero", 50)
        AddExpense(ThisMonth, 2, 5, "Segundo", 30)
        Dim seen As New List(Of String)
        Dim titles = OnExpenses(Sub(screen)
                                    ' Row 0 is Primero, the first expense added.
                                    screen.DataGridView1.Rows(0).Selected = True
                                    Click(screen.picBorrar)
                                    seen.AddRange(Grid(screen))
                                End Sub,
                                Sub(w) Answer(w, "Yes"))

        Assert.Equal({"Registrar Gastos", "Borrar Transacion"}, titles)
        Assert.Equal({"Segundo:30"}, seen)
        Assert.Equal({"Segundo"}, Rows("SELECT Descripcion FROM Gastos"))
        ' 300 - 30 = 270 is what the remaining expense alone leaves. Adding the deleted 50 back to
        ' the stored 300 would give 350, so the remainder must be computed afresh from the
        ' remaining expenses.
        Assert.Equal(270D, CDec(Scalar("SELECT Remanente FROM PresupuestoSummaryCategory WHERE CategoryID = 2")))
    End Sub

    <Fact>
    Public Sub Edit_ByDoubleClick_ChangesTheExpense_KeepsItsMonthAndDate_RecomputesTheRemainders_AndReloadsTheList()
        ' Subcategory 9 is in category 3, so this month has 300 budgeted for category 2 and 800
        ' for category 3; March has 100 for category 2.
        SaveBudget(ThisMonth, 1000, (4, 300), (9, 800))
        SaveBudget("20243", 1000, (4, 100))
        AddExpense(ThisMonth, 2, 4, "Compra", 50)
        AddExpense("20243", 2, 4, "Marzo", 30)
        Dim shown As New List(Of String)
        Dim listed As String() = Nothing
        Dim titles = OnExpenses(Sub(screen)
                                    ' Column 1, row 0: the first listed expense of the month
                                    ' shown.
                                    Raise(screen.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                                    listed = Grid(screen)
                                    PickMonth(screen.cbMes, "20243")
                                    Raise(screen.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
                                End Sub,
                                Sub(w)
                                    Dim edit = CType(w, frmGastosEdit)
                                    shown.AddRange({edit.cbCategoria.Text, edit.cbSubCategoria.Text, edit.txtDescripcion.Text, edit.txtCantidad.Text})
                                    ' Index 2 moves the expense to category 3, and it is stored
                                    ' with subcategory 9.
                                    edit.cbCategoria.SelectedIndex = 2
                                    edit.txtDescripcion.Text = "Hipoteca"
                                    edit.txtCantidad.Text = "80"
                                    Click(edit.picRegistro)
                                End Sub,
                                Sub(w)
                                    Dim edit = CType(w, frmGastosEdit)
                                    shown.Add(edit.dtFecha.Value.ToString("yyyy-MM-dd"))
                                    edit.txtCantidad.Text = "40"
                                    Click(edit.picRegistro)
                                End Sub)

        Assert.Equal({"Registrar Gastos", "Editar Gastos", "Editar Gastos"}, titles)
        Assert.Equal({"Ahorro", "Fondo de Emergencia", "Compra", "50", "2026-01-01"}, shown)
        ' Read after the first edit: the list already shows the new description and amount.
        Assert.Equal({"Hipoteca:80"}, listed)
        Assert.Equal({ThisMonth & ":3:9:Hipoteca:80:2026-01-01", "20243:2:4:Marzo:40:2026-01-01"}, Rows("SELECT MonthYear, CategoryID, SubCategoryID, Descripcion, Gasto, date(Fecha) FROM Gastos ORDER BY PID"))
        ' Moving Compra out of category 2 restores that category to its full 300; category 3 has
        ' 800 - 80 = 720; March's category 2 has 100 - 40 = 60.
        Assert.Equal({ThisMonth & ":2:300", ThisMonth & ":3:720", "20243:2:60"}, Rows("SELECT MonthYear, CategoryID, Remanente FROM PresupuestoSummaryCategory WHERE CategoryID IN (2, 3) AND Presupuesto > 0 ORDER BY 1 DESC, 2"))
    End Sub

    <Fact>
    Public Sub Reports_ShowTheMonthsSpendingByCategory_WithIncomeBudgetAndSpending_AndAnotherMonthFromTheNewestFirstList()
        ' This month: income 500, budget 300 + 500 = 800, spending 100 + 150 = 250.
        SaveBudget(ThisMonth, 500, (4, 300), (15, 500))
        SaveBudget(LastSeptember, 1000, (21, 100))
        ' No income, to show the bars when income is zero.
        SaveBudget(LastOctober, 0, (21, 100))
        AddExpense(ThisMonth, 2, 4, "Ahorro", 100)
        AddExpense(ThisMonth, 4, 15, "Mercado", 150)
        AddExpense(LastSeptember, 5, 21, "Luz", 40)
        AddExpense(LastOctober, 5, 21, "Gas", 30)
        Dim seen As New List(Of String)
        Using main As New frmMain
            Dim titles = Run(Sub() Click(main.picReportes),
                             Sub(w)
                                 Dim report = CType(w, frmReporte)
                                 ' Appends the chart points, then the four labels, then the three
                                 ' bar values: seven entries for this month's two categories, six
                                 ' for each other month.
                                 Dim read = Sub() seen.AddRange(report.Chart1.Series("Gastos").Points.Select(Function(p) p.AxisLabel & "=" & p.YValue).Concat(
                                     {report.lblGastosDe.Text, report.lblIngreso.Text, report.lblPresupuesto.Text, report.lblGasto.Text,
                                      report.progBar_Ingreso.Value & "/" & report.progBar_Presupuesto.Value & "/" & report.progBar_Gasto.Value}))
                                 read()
                                 seen.AddRange(Months(report.cbMes))
                                 PickMonth(report.cbMes, LastSeptember)
                                 read()
                                 PickMonth(report.cbMes, LastOctober)
                                 read()
                                 report.Close()
                             End Sub)

            ' Only the report window opened, and its handler closed it.
            Assert.Single(titles)
        End Using
        ' Index 2 is this month's label, which depends on today's month, so only its start is
        ' checked.
        Assert.StartsWith("Gastos de ", seen(2))
        ' This month's budget is over its income; last October has no income.
        Assert.Equal({"Ahorro=100", "Comida=150", seen(2), "Ingreso: $500.00", "Presupuesto: $800.00", "Gasto: $250.00", "100/100/31",
                      ThisMonth, LastOctober, LastSeptember,
                      "Utilidades=40", "Gastos de Septiembre", "Ingreso: $1,000.00", "Presupuesto: $100.00", "Gasto: $40.00", "100/10/40",
                      "Utilidades=30", "Gastos de Octubre", "Ingreso: $0.00", "Presupuesto: $100.00", "Gasto: $30.00", "0/100/30"}, seen)
    End Sub

End Class
