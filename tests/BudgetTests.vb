Imports Wellaro

''' <summary>
''' Each test works frmPresupuesto through its controls, either opened with ShowDialog or through
''' frmMain's picPresupuesto, and then checks the window titles it showed, the text in its fields
''' and the rows that were saved.
''' </summary>
Public Class BudgetTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test starts from UseNewDatabase and ends
    ''' with Dispose.
    ''' </summary>
    Public Sub New()
        UseNewDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeWindows()
    End Sub

    ''' <summary>Types into a field and leaves it with Enter, as the user does.</summary>
    Private Shared Sub Enter(box As TextBox, text As String)
        ' Focus moves to the box before its text changes, so the Enter that follows reaches this
        ' box; some tests set Text alone, which leaves focus where it was.
        box.Select()
        box.Text = text
        Press(box, Keys.Enter)
    End Sub

    <Fact>
    Public Sub CreateBudget_TotalsFollowTheAmounts_AndSaveStoresTheMonth()
        Dim seen As New List(Of String)
        Using main As New frmMain
            Dim titles = Run(Sub() Click(main.picPresupuesto),
                             Sub(w)
                                 Dim screen = CType(w, frmPresupuesto)
                                 screen.txtIngreso.Select()
                                 screen.txtIngreso.Text = "1000"
                                 screen.btnActualizar.PerformClick()
                                 seen.Add(screen.pnlPresup.Visible.ToString())
                                 Enter(screen.txtCaridadDiesmo, "100")
                                 Enter(screen.txtCasaAlquiler, "450.50")
                                 ' With income 1000, tithe 100 and rent 450.50, the budgeted total
                                 ' is 100 + 450.50 = 550.50 and the remainder is 1000 - 550.50 =
                                 ' 449.50. The charity total is shown as currency, while the
                                 ' housing total shows 450.50 as it was typed.
                                 seen.AddRange({screen.txtCaridadTotal.Text, screen.txtCasaTotal.Text, screen.txtPresupuestado.Text, screen.txtRemanente.Text})
                                 ' Only the first three points are kept: Caridad, Ahorro and Casa
                                 ' in that order, with Ahorro at 0 because nothing was entered for
                                 ' it.
                                 seen.AddRange(screen.Chart1.Series("Presupuesto").Points.Select(Function(p) p.AxisLabel & "=" & p.YValue).Take(3))
                                 Click(screen.picSave)
                                 screen.Close()
                             End Sub,
                             Sub(w) Answer(w, "Yes"),
                             Sub(w) w.Close())

            Assert.Equal({"Crear Presupuesto", "Confirmar: Desea Continuar?", "Exito: Presupuesto Creado"}, titles)
        End Using
        Assert.Equal({"True", "$100.00", "450.50", "$550.50", "$449.50", "Caridad=100", "Ahorro=0", "Casa=450.5"}, seen)
        Assert.Equal({1000D, 550.5D, 449.5D}, Query("SELECT IngresoMensual, PresupuestoTotal, IngresoRemanente FROM PresupuestoSummary WHERE MonthYear = @p0", ThisMonth).Rows(0).ItemArray.Select(Function(v) CDec(v)))
        ' The save stores 68 detail rows for the month even though only two amounts were entered.
        ' Rent is category 3, subcategory 11, and the tithe is 1, 2.
        Assert.Equal(68L, Scalar("SELECT COUNT(*) FROM PresupuestoDetail WHERE MonthYear = @p0", ThisMonth))
        Assert.Equal(100D, CDec(Scalar("SELECT Presupuestado FROM PresupuestoDetail WHERE CategoriaID = 1 AND SubCategoriaID = 2")))
        Assert.Equal(450.5D, CDec(Scalar("SELECT Presupuestado FROM PresupuestoDetail WHERE CategoriaID = 3 AND SubCategoriaID = 11")))
        ' Category 3 has no expenses yet, so its remainder equals its budget of 450.5.
        Assert.Equal(450.5D, CDec(Scalar("SELECT Remanente FROM PresupuestoSummaryCategory WHERE CategoryID = 3")))
        Assert.Equal(12L, Scalar("SELECT COUNT(*) FROM PresupuestoSummaryCategory"))
    End Sub

    <Fact>
    Public Sub Income_NotNumericIsResetToZero_ZeroKeepsTheBudgetClosed_AndOverspendingWarns()
        Dim seen As New List(Of String)
        Using screen As New frmPresupuesto
            Dim titles = Run(Sub() screen.ShowDialog(),
                             Sub(w)
                                 screen.txtIngreso.Select()
                                 screen.txtIngreso.Text = "mil"
                                 ' Moving focus to the button is what resets the unreadable "mil"
                                 ' to $0.00 and brings up "Error: Valor Invalido", before any
                                 ' click.
                                 screen.btnActualizar.Select()
                                 seen.Add(screen.txtIngreso.Text)
                                 ' With the income at zero, the click only warns "Error: Ingreso
                                 ' Invalido" and the budget panel stays hidden.
                                 screen.btnActualizar.PerformClick()
                                 seen.Add(screen.pnlPresup.Visible.ToString())
                                 screen.txtIngreso.Text = "100"
                                 screen.btnActualizar.PerformClick()
                                 Enter(screen.txtCaridadDiesmo, "150")
                                 ' An income of 100 against a tithe of 150 leaves 100 - 150 = -50,
                                 ' which is shown as ($50.00) together with "Error: Presupuesto
                                 ' Invalido".
                                 seen.Add(screen.txtRemanente.Text)
                                 screen.Close()
                             End Sub)

            Assert.Equal({"Crear Presupuesto", "Error: Valor Invalido", "Error: Ingreso Invalido", "Error: Presupuesto Invalido"}, titles)
        End Using
        Assert.Equal({"$0.00", "False", "($50.00)"}, seen)
    End Sub

    <Fact>
    Public Sub Sums_ResetTheBoxThatCannotBeRead_AndKeepTheBoxJustEdited()
        Dim seen As New List(Of String)
        Using screen As New frmPresupuesto
            Run(Sub() screen.ShowDialog(),
                Sub(w)
                    screen.txtIngreso.Text = "1000"
                    screen.btnActualizar.PerformClick()
                    ' One group from each of the three files that hold the sums.
                    For Each boxes In {(screen.txtCaridadCaridad, screen.txtCaridadDiesmo, screen.txtCaridadTotal),
                                       (screen.txtUtilidadGas, screen.txtUtilidadElectricidad, screen.txtUtilidadTotal),
                                       (screen.txtPersonalRegalo, screen.txtPersonalPension, screen.txtPersonalTotal)}
                        ' The first box is emptied but never left, so the sum triggered from the
                        ' second box reads it as empty. The expected values show it reset to $0.00
                        ' and the total equal to the 10 just entered.
                        boxes.Item1.Text = ""
                        Enter(boxes.Item2, "10")
                        seen.AddRange({boxes.Item1.Text, boxes.Item2.Text, boxes.Item3.Text})
                    Next
                    screen.Close()
                End Sub)
        End Using
        ' The edited box keeps 10 as typed in the utility and personal groups but reads $10.00 in
        ' the charity group.
        Assert.Equal({"$0.00", "$10.00", "$10.00", "$0.00", "$10.00", "10", "$0.00", "$10.00", "10"}, seen)
    End Sub

    <Fact>
    Public Sub Save_WithABoxLeftEmpty_StoresNothing_AndTheNextSaveCreatesTheWholeBudget()
        Dim afterFailure As Long
        Using main As New frmMain
            Dim titles = Run(Sub() Click(main.picPresupuesto),
                             Sub(w)
                                 Dim screen = CType(w, frmPresupuesto)
                                 screen.txtIngreso.Text = "1000"
                                 screen.btnActualizar.PerformClick()
                                 Enter(screen.txtCaridadDiesmo, "100")
                                 ' Emptied and saved with the mouse, so the box is never left.
                                 screen.txtCasaAlquiler.Text = ""
                                 Click(screen.picSave)
                                 ' This count is taken between the failed save and the good one.
                                 ' Zero rows in both tables means the failure stored neither the
                                 ' summary nor any detail row.
                                 afterFailure = CLng(Scalar("SELECT (SELECT COUNT(*) FROM PresupuestoSummary) + (SELECT COUNT(*) FROM PresupuestoDetail)"))
                                 screen.txtCasaAlquiler.Text = "50"
                                 Click(screen.picSave)
                                 screen.Close()
                             End Sub,
                             Sub(w) Answer(w, "Yes"),
                             Sub(w) w.Close(),
                             Sub(w) w.Close(),
                             Sub(w) Answer(w, "Yes"))

            ' After the confirmation, the failed save shows a window titled Wellaro and then
            ' "Error: Hubo un problema". Both are closed, and then the second save asks again and
            ' succeeds.
            Assert.Equal({"Crear Presupuesto", "Confirmar: Desea Continuar?", "Wellaro", "Error: Hubo un problema", "Confirmar: Desea Continuar?", "Exito: Presupuesto Creado"}, titles)
        End Using
        Assert.Equal(0L, afterFailure)
        Assert.Equal(68L, Scalar("SELECT COUNT(*) FROM PresupuestoDetail"))
        ' Ordered descending, the tithe (100) comes before the new rent (50).
        Assert.Equal({100D, 50D}, Query("SELECT Presupuestado FROM PresupuestoDetail WHERE SubCategoriaID IN (2, 11) ORDER BY 1 DESC").Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(0))))
    End Sub

    <Fact>
    Public Sub EnterAndArrows_MoveThroughTheFieldsInOrder_AndWrapThroughTheIncome()
        Dim path As New List(Of String)
        Using screen As New frmPresupuesto
            Run(Sub() screen.ShowDialog(),
                Sub(w)
                    screen.txtIngreso.Text = "1000"
                    screen.btnActualizar.PerformClick()
                    ' Returns the one text box holding focus after each key; Single fails the test
                    ' if no box or more than one holds focus.
                    Dim focused = Function() Descendants(screen).OfType(Of TextBox)().Single(Function(t) t.Focused)
                    screen.txtCaridadCaridad.Select()
                    For Each key In {Keys.Enter, Keys.Down, Keys.Right, Keys.Up, Keys.Left}
                        Press(focused(), key)
                        path.Add(focused().Name)
                    Next
                    For Each start In {screen.txtComidaOtro, screen.txtPersonalOtro}
                        start.Select()
                        Press(start, Keys.Enter)
                        path.Add(focused().Name)
                    Next
                    For Each key In {Keys.Up, Keys.Up, Keys.Enter}
                        Press(focused(), key)
                        path.Add(focused().Name)
                    Next
                    screen.Close()
                End Sub)
        End Using
        ' Starting from txtCaridadCaridad, Enter and Down step to the next box in the group, Right
        ' crosses to the savings group, Up comes back to txtCaridadOtros and Left steps back to
        ' txtCaridadDiesmo. Enter on txtComidaOtro jumps to txtUtilidadElectricidad, Enter on
        ' txtPersonalOtro wraps to txtIngreso, and Up from txtIngreso returns to txtPersonalOtro.
        Assert.Equal({"txtCaridadDiesmo", "txtCaridadOtros", "txtAhorroFondoEmergencia", "txtCaridadOtros", "txtCaridadDiesmo",
                      "txtUtilidadElectricidad", "txtIngreso", "txtPersonalOtro", "txtPersonalMascota", "txtPersonalOtro"}, path)
    End Sub

    <Fact>
    Public Sub Reopen_LoadsTheSavedMonth_AFailedSaveChangesNothing_AndSaveUpdatesItWithRemaindersFromTheExpenses()
        ' The stored month has income 2000, a tithe (subcategory 2) of 100 and rent (subcategory
        ' 11) of 500. The 120 expense goes against the rent's category 3 and subcategory 11.
        SaveBudget(ThisMonth, 2000, (2, 100), (11, 500))
        Exec("INSERT INTO Gastos (MonthYear, CategoryID, SubCategoryID, Fecha, Descripcion, Gasto) VALUES (@p0, 3, 11, '12/1/2026', 'Alquiler', 120)", ThisMonth)
        Dim loaded As New List(Of String)
        Using main As New frmMain
            Dim titles = Run(Sub() Click(main.picPresupuesto),
                             Sub(w)
                                 Dim screen = CType(w, frmPresupuesto)
                                 ' On reopening, the panel is already visible and the fields show
                                 ' the stored amounts, with remainder 2000 - 100 - 500 = 1400.
                                 loaded.AddRange({screen.pnlPresup.Visible.ToString(), screen.txtIngreso.Text, screen.txtCaridadDiesmo.Text, screen.txtCasaAlquiler.Text, screen.txtCasaTotal.Text, screen.txtRemanente.Text})
                                 Enter(screen.txtCasaAlquiler, "600")
                                 screen.txtCaridadDiesmo.Text = "cien"
                                 ' The unreadable tithe makes this save fail, so the
                                 ' PresupuestoTotal read next is still the stored 600.
                                 Click(screen.picSave)
                                 loaded.Add(CStr(CDec(Scalar("SELECT PresupuestoTotal FROM PresupuestoSummary"))))
                                 screen.txtCaridadDiesmo.Text = "100"
                                 Click(screen.picSave)
                                 screen.Close()
                             End Sub,
                             Sub(w) Answer(w, "Yes"),
                             Sub(w) w.Close(),
                             Sub(w) w.Close(),
                             Sub(w) Answer(w, "Yes"))

            ' The last title here differs from the "Exito: Presupuesto Creado" shown after the
            ' first save in the creation test.
            Assert.Equal({"Crear Presupuesto", "Confirmar: Desea Continuar?", "Wellaro", "Error: Hubo un problema", "Confirmar: Desea Continuar?", "Informacion: Exito Presupuesto Creado"}, titles)
        End Using
        Assert.Equal({"True", "$2,000.00", "100", "500", "500", "$1,400.00", "600"}, loaded)
        Assert.Equal(600D, CDec(Scalar("SELECT Presupuestado FROM PresupuestoDetail WHERE SubCategoriaID = 11")))
        ' The budget of 100 + 600 = 700 against an income of 2000 leaves 1300. Category 3 keeps
        ' 600 - 120 = 480 after the expense, and category 1 has no expense, so its remainder
        ' equals its budget of 100.
        Assert.Equal({700D, 1300D}, Query("SELECT PresupuestoTotal, IngresoRemanente FROM PresupuestoSummary").Rows(0).ItemArray.Select(Function(v) CDec(v)))
        Assert.Equal({"1:100:100", "3:600:480"}, Query("SELECT CategoryID, Presupuesto, Remanente FROM PresupuestoSummaryCategory WHERE Presupuesto > 0 ORDER BY 1").Rows.Cast(Of DataRow)().Select(Function(r) String.Join(":", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub Leaving_AsksFirst_NoStaysAndYesCloses()
        Dim stayed As Boolean
        Dim screen As frmPresupuesto = Nothing
        Using main As New frmMain
            Dim titles = Run(Sub() Click(main.picPresupuesto),
                             Sub(w)
                                 screen = CType(w, frmPresupuesto)
                                 Click(screen.picExit)
                                 ' Read after answering No: the screen must still be showing.
                                 stayed = screen.Visible
                                 Click(screen.picExit)
                             End Sub,
                             Sub(w) Answer(w, "No"),
                             Sub(w) Answer(w, "Yes"))

            Assert.Equal({"Crear Presupuesto", "Terminar Presupuesto?", "Terminar Presupuesto?"}, titles)
        End Using
        Assert.True(stayed)
        ' Answering Yes closes the screen and also disposes it.
        Assert.True(screen.IsDisposed)
    End Sub

End Class
