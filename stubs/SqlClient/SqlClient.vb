' Stand-in for SQL Server (LocalDB), which cannot be had here: System.Data.SqlClient as the forms
' use it, handing the work to SQLite through Mono.Data.Sqlite. Only the members the forms call.
' AttachDbFilename names the database file (|DataDirectory| is the AppDomain's "DataDirectory"
' or the program's folder); a file that does not exist yet is made from Presupuesto.sql beside
' the program. The forms' T-SQL that SQLite reads otherwise is rewritten in SqlCommand.ToSqlite.
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    Public Class SqlConnection
        Public Property ConnectionString As String
        Friend Db As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Sub Open()
            Dim folder = If(AppDomain.CurrentDomain.GetData("DataDirectory"), Application.StartupPath).ToString
            Dim name = Regex.Match(ConnectionString, "AttachDbFilename=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim dbFile = Path.Combine(folder, name.Replace("|DataDirectory|", "").TrimStart("\"c, "/"c))
            Dim isNew = Not File.Exists(dbFile)
            ' In WAL mode readers do not block writers, as under SQL Server: a reader a form leaves
            ' open would otherwise keep the other connections from saving.
            Db = New SqliteConnection("Data Source=" & dbFile & ";Journal Mode=WAL")
            Db.Open()
            If isNew Then
                Dim schema As New SqliteCommand(File.ReadAllText(Path.Combine(Application.StartupPath, "Presupuesto.sql")), Db)
                schema.ExecuteNonQuery()
            End If
        End Sub

        ' As in SQL Server, closing a connection rolls back a transaction it did not commit.
        Public Sub Close()
            If Db IsNot Nothing Then Db.Close()
            Db = Nothing
        End Sub

        Public Function BeginTransaction() As SqlTransaction
            Return New SqlTransaction(Db.BeginTransaction())
        End Function
    End Class

    Public Class SqlTransaction
        Friend ReadOnly Tx As SqliteTransaction

        Friend Sub New(tx As SqliteTransaction)
            Me.Tx = tx
        End Sub

        Public Sub Commit()
            Tx.Commit()
        End Sub
    End Class

    Public Class SqlCommand
        Friend ReadOnly Connection As SqlConnection
        Private ReadOnly Cmd As SqliteCommand
        Private ReadOnly Transaction As SqlTransaction

        Public Sub New(commandText As String, connection As SqlConnection)
            Me.Connection = connection
            Cmd = New SqliteCommand(ToSqlite(commandText))
        End Sub

        Public Sub New(commandText As String, connection As SqlConnection, transaction As SqlTransaction)
            Me.New(commandText, connection)
            Me.Transaction = transaction
        End Sub

        ' (a) INSERT into Gastos without a column list leaves out the identity column PID;
        ' (b) ISNULL is IFNULL; (c) T-SQL's "Update PSC Set PSC.X = e From T PSC left Join ...
        ' [Where ...]" becomes "UPDATE T AS PSC SET X = (SELECT e FROM (SELECT 1) left Join ...)
        ' [Where ...]", which keeps the rows that the join finds nothing for.
        Private Shared Function ToSqlite(text As String) As String
            text = Regex.Replace(text, "^\s*insert\s+into\s+gastos\s+values\s*\(",
                "INSERT INTO Gastos (MonthYear, CategoryID, SubCategoryID, Fecha, Descripcion, Gasto) VALUES (", RegexOptions.IgnoreCase)
            text = Regex.Replace(text, "\bisnull\s*\(", "IFNULL(", RegexOptions.IgnoreCase)
            Return Regex.Replace(text, "^\s*update\s+(\w+)\s+set\s+\1\.(\w+)\s*=(.*?)\sfrom\s+(\w+)\s+\1\s+(left\s+join\s.*?)(\swhere\s.*)?$",
                "UPDATE $4 AS $1 SET $2 = (SELECT $3 FROM (SELECT 1) $5)$6", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        End Function

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Cmd.Parameters
            End Get
        End Property

        Friend Function Ready() As SqliteCommand
            Cmd.Connection = Connection.Db
            If Transaction IsNot Nothing Then Cmd.Transaction = Transaction.Tx
            Return Cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Ready().ExecuteNonQuery()
        End Function

        Public Function ExecuteReader() As SqlDataReader
            Return New SqlDataReader(Ready().ExecuteReader())
        End Function
    End Class

    Public Class SqlDataReader
        Private ReadOnly Reader As SqliteDataReader

        Friend Sub New(reader As SqliteDataReader)
            Me.Reader = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Reader.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(i As Integer) As Object
            Get
                Return Reader(i)
            End Get
        End Property

        Public Function Read() As Boolean
            Return Reader.Read()
        End Function

        Public Sub Close()
            Reader.Close()
        End Sub
    End Class

    Public Class SqlDataAdapter
        Public Property SelectCommand As SqlCommand

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As SqlCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, connection As SqlConnection)
            SelectCommand = New SqlCommand(selectCommandText, connection)
        End Sub

        ' As in ADO.NET, a closed connection is opened for the fill and closed again.
        Public Function Fill(table As DataTable) As Integer
            Dim connection = SelectCommand.Connection
            Dim wasClosed = connection.Db Is Nothing
            If wasClosed Then connection.Open()
            Try
                Return New SqliteDataAdapter(SelectCommand.Ready()).Fill(table)
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function
    End Class

End Namespace
