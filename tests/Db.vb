Imports System.IO

' The tests' own database, reached through the program's SQL Server stand-in as the forms reach it.
Friend Module Db
    Private Const ConnectionString = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=|DataDirectory|\Presupuesto.mdf;Integrated Security=True"

    ''' <summary>The current month's key, as the program writes it (202612, 20263).</summary>
    ReadOnly Property ThisMonth As String = CStr(Year(Today)) & CStr(Month(Today))

    ''' <summary>Points the program at a new, empty database in a folder of the test's own.</summary>
    Sub UseNewDatabase()
        Dim dir = Path.Combine(Path.GetTempPath(), "wellaro-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
    End Sub

    Private Function StandIn(name As String, ParamArray args As Object()) As Object
        Return Activator.CreateInstance(GetType(Wellaro.frmMain).Assembly.GetType("System.Data.SqlClient." & name), args)
    End Function

    ''' <summary>A command on a new connection; the values are its parameters @p0, @p1...</summary>
    Private Function Command(sql As String, values As Object(), Optional connection As Object = Nothing) As Object
        Dim cmd = StandIn("SqlCommand", sql, If(connection, StandIn("SqlConnection", ConnectionString)))
        For i = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return cmd
    End Function

    Sub Exec(sql As String, ParamArray values As Object())
        Dim connection = StandIn("SqlConnection", ConnectionString)
        connection.Open()
        Command(sql, values, connection).ExecuteNonQuery()
        connection.Close()
    End Sub

    Function Query(sql As String, ParamArray values As Object()) As DataTable
        Dim table As New DataTable
        StandIn("SqlDataAdapter", Command(sql, values)).Fill(table)
        Return table
    End Function

    Function Scalar(sql As String, ParamArray values As Object()) As Object
        Return Query(sql, values).Rows(0)(0)
    End Function

    ''' <summary>
    ''' Saves a month's budget with the rows the budget screen writes: the given amounts by
    ''' subcategory ID (others 0), category totals and remainders, income and summary.
    ''' </summary>
    Sub SaveBudget(month As String, income As Decimal, ParamArray amounts As (SubCategory As Integer, Amount As Decimal)())
        Dim total = amounts.Sum(Function(a) a.Amount)
        Exec("INSERT INTO PresupuestoSummary VALUES (@p0, @p1, @p2, @p3)", month, income, total, income - total)
        Exec("INSERT INTO PresupuestoDetail SELECT @p0, CATID, ID, 0 FROM SubCategoria", month)
        For Each a In amounts
            Exec("UPDATE PresupuestoDetail SET Presupuestado = @p0 WHERE MonthYear = @p1 AND SubCategoriaID = @p2", a.Amount, month, a.SubCategory)
        Next
        Exec("INSERT INTO PresupuestoSummaryCategory SELECT MonthYear, CategoriaID, SUM(Presupuestado), SUM(Presupuestado) FROM PresupuestoDetail WHERE MonthYear = @p0 GROUP BY MonthYear, CategoriaID", month)
    End Sub

End Module
