''' <summary>
''' Points the program at the SQL Server stand-in that run-tests.sh started (EVRADEX_SQL_PORT) and
''' gives each test a fresh database of its own, made from src/Database/EVRADEX.sql.
''' </summary>
Public Module TestDb
    Public ReadOnly Property Main As Global.EVRADEX.MDI
        Get
            Return Global.EVRADEX.My.MyProject.Forms.MDI
        End Get
    End Property

    Public Function ConnectionString(Catalog As String) As String
        Return "Data Source=127.0.0.1," & Environment.GetEnvironmentVariable("EVRADEX_SQL_PORT") &
            ";Initial Catalog=" & Catalog & ";User ID=evradex;Password=evradex;Encrypt=False"
    End Function

    ''' <summary>A new database, the program's connections on it, and admin logged in.</summary>
    Public Sub UseNewDatabase()
        Global.EVRADEX.My.MySettings.Default("LJConnectionString") = ConnectionString("T" & Guid.NewGuid().ToString("N"))
        Main.OpenConnections()
        Main.CURRENTUSER = "admin"
        Main.PDFLOCATION = IO.Path.Combine(IO.Path.GetTempPath(), "evradex-pdf-" & Guid.NewGuid().ToString("N")) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(Main.PDFLOCATION)
    End Sub

    Private Function Command(Sql As String, Values() As Object) As SqlClient.SqlCommand
        Dim cmd As New SqlClient.SqlCommand(Sql, New SqlClient.SqlConnection(Global.EVRADEX.My.MySettings.Default.LJConnectionString))
        For i As Integer = 0 To Values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(Values(i), DBNull.Value))
        Next
        cmd.Connection.Open()
        Return cmd
    End Function

    ''' <summary>Runs Sql with @p0, @p1 … bound to Values and returns the first column of the first row.</summary>
    Public Function Scalar(Sql As String, ParamArray Values() As Object) As Object
        Using cmd = Command(Sql, Values)
            Try
                Return cmd.ExecuteScalar()
            Finally
                cmd.Connection.Close()
            End Try
        End Using
    End Function

    ''' <summary>Runs an INSERT with @p0, @p1 … and returns the new row's ID.</summary>
    Public Function Insert(Sql As String, ParamArray Values() As Object) As Int64
        Return CLng(Scalar(Sql & "; SELECT SCOPE_IDENTITY()", Values))
    End Function

    Public Function Table(Sql As String, ParamArray Values() As Object) As DataTable
        Using cmd = Command(Sql, Values)
            Dim result As New DataTable
            result.Load(cmd.ExecuteReader())
            cmd.Connection.Close()
            Return result
        End Using
    End Function
End Module
