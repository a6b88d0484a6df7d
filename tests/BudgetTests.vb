Imports Wellaro

Public Class BudgetTests
    Implements IDisposable

    Public Sub New()
        UseNewDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeWindows()
    End Sub

    ''' <summary>Types into a field and leaves it with Enter, as the user does.</summary>
    Private Shared Sub Enter(box As TextBox, text As String)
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
                                 seen.AddRange({screen.txtCaridadTotal.Text, screen.txtCasaTotal.Text, screen.txtPresupuestado.Text, screen.txtRemanente.Text})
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
        Assert.Equal(68L, Scalar("SELECT COUNT(*) FROM PresupuestoDetail WHERE MonthYear = @p0", ThisMonth))
        Assert.Equal(100D, CDec(Scalar("SELECT Presupuestado FROM PresupuestoDetail WHERE CategoriaID = 1 AND SubCategoriaID = 2")))
        Assert.Equal(450.5D, CDec(Scalar("SELECT Presupuestado FROM PresupuestoDetail WHERE CategoriaID = 3 AND SubCategoriaID = 11")))
        Assert.Equal(450.5D, CDec(Scalar("SELECT Remanente FROM PresupuestoSummaryCategory WHERE CategoryID = 3")))
        Assert.Equal(12L, Scalar("SELECT COUNT(*) FROM PresupuestoSummaryCategory"))
    End Sub

End Class
