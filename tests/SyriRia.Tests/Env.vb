Imports MySql.Data.MySqlClient

''' <summary>
''' The machine the tests run on: the local database (tools/localdb) and the central server's
''' stand-in (stubs/central/start), started once per run in Dir with the shipped schemas loaded
''' fresh, and the scale's stand-in, which tools/test starts in Dir/scale (Mono must start with
''' its MONO_CONFIG).
''' </summary>
Public Class Env
    Public Shared ReadOnly Root As String = FindRoot()
    Public Const LocalDb As String = "port=3305;server=127.0.0.1;user id=root;database=syriria;SslMode=None"
    Public Const CentralDb As String = "port=3306;server=127.0.0.2;user id=root;database=evbezo_inventory;password=<DB_PASSWORD>;SslMode=None"
    Public Shared ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "syriria-tests")
    Public Shared ReadOnly ScalePort As String = Path.Combine(Dir, "scale", "tty")
    Private Shared started As Boolean

    Private Shared Function FindRoot() As String
        Dim d = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(d, "src", "syriria.sql"))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        Loop
        Return d
    End Function

    Public Shared Sub Start()
        If started Then Return
        ' Mono reads the settings from the entry program's config, here the test runner's, so the
        ' shipped App.config's settings are applied by hand.
        For Each setting In XDocument.Load(Path.Combine(Root, "src", "App.config")).Descendants("setting")
            SyriRia.My.MySettings.Default(setting.@name) = setting.<value>.Value
        Next
        Sh("tools/localdb", Path.Combine(Dir, "localdb"))
        Sh("stubs/central/start", Path.Combine(Dir, "central"))
        Reload(LocalDb.Replace("database=syriria;", ""), "syriria", "src/syriria.sql")
        Reload(CentralDb.Replace("database=evbezo_inventory;", ""), "evbezo_inventory", "stubs/central/evbezo_inventory.sql")
        Local("UPDATE option_timbangan SET com = @p0", ScalePort)
        started = True
    End Sub

    Private Shared Sub Reload(conn As String, db As String, schema As String)
        Using c As New MySqlConnection(conn & ";AllowUserVariables=True")
            c.Open()
            Call New MySqlCommand("DROP DATABASE IF EXISTS `" & db & "`", c).ExecuteNonQuery()
            Dim script As New MySqlScript(c, File.ReadAllText(Path.Combine(Root, schema)))
            script.Execute()
        End Using
    End Sub

    Public Shared Function Sh(script As String, ParamArray args() As String) As String
        Dim p As New Process()
        p.StartInfo = New ProcessStartInfo("bash", Path.Combine(Root, script) & " " & String.Join(" ", args.Select(Function(a) "'" & a & "'"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        p.Start()
        Dim out = p.StandardOutput.ReadToEnd()
        Dim err = p.StandardError.ReadToEnd()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception(script & " failed: " & err)
        Return out
    End Function

    ''' <summary>Runs SQL with parameters @p0, @p1… on the local database.</summary>
    Public Shared Function Local(sql As String, ParamArray values() As Object) As DataTable
        Return Query(LocalDb, sql, values)
    End Function

    ''' <summary>Runs SQL with parameters @p0, @p1… on the central stand-in's database.</summary>
    Public Shared Function Central(sql As String, ParamArray values() As Object) As DataTable
        Return Query(CentralDb, sql, values)
    End Function

    Private Shared Function Query(conn As String, sql As String, values() As Object) As DataTable
        Using c As New MySqlConnection(conn)
            c.Open()
            Dim cmd As New MySqlCommand(sql, c)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim t As New DataTable
            t.Load(cmd.ExecuteReader())
            Return t
        End Using
    End Function
End Class

''' <summary>
''' Starts the machine once for all tests, which run one after another in this collection, and
''' stops its servers at the end.
''' </summary>
Public Class EnvFixture
    Implements IDisposable

    Public Sub New()
        Env.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Env.Sh("stubs/central/start", "stop", Path.Combine(Env.Dir, "central"))
        Env.Sh("tools/localdb", "stop", Path.Combine(Env.Dir, "localdb"))
    End Sub
End Class

<CollectionDefinition("env")>
Public Class EnvCollection
    Implements ICollectionFixture(Of EnvFixture)
End Class
