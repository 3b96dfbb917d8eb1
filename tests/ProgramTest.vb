' The program keeps its settings and connection in mdlGenerale, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the SQL Server stand-in on a free port with a new database from the schema and
''' orders.sql, and points the program at it through app_config.xml, under the it-IT culture.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Private ReadOnly database As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly server As Process
    Protected ReadOnly Port As Integer = FreePort()

    Protected Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Dim start As New ProcessStartInfo("dotnet", String.Join(" ", {
            Path.Combine(Root, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll"), database, Port,
            Path.Combine(Root, "db", "NetFood.sql"), Path.Combine(Root, "tests", "orders.sql")}))
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        server = Process.Start(start)
        server.StandardOutput.ReadLine()    ' "Listening on ..."
        WriteConfig("127.0.0.1," & Port, "sa", "netfood")
        m_ConnectionString = String.Empty
        getXMLConnection()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseConnection()
        server.Kill()
        server.WaitForExit()
        File.Delete(database)
    End Sub

    Protected Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' Writes app_config.xml where the program looks for it: beside its own assembly.
    ''' </summary>
    Protected Shared Sub WriteConfig(ip As String, user As String, password As String)
        Dim config = <config><server><sql_ip><%= ip %></sql_ip><sql_db>NetFood</sql_db><sql_user><%= user %></sql_user><sql_password><%= password %></sql_password></server></config>
        config.Save(Path.Combine(Path.GetDirectoryName(GetType(frmMain).Assembly.Location), "app_config.xml"))
    End Sub

    ''' <summary>
    ''' Lets the next modal dialog (a MsgBox or a frmMsgBox) be read or answered as soon as it opens.
    ''' </summary>
    Public Shared Sub Answer(act As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                               If dialog Is Nothing Then Return
                               t.Dispose()
                               act(dialog)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Raises a control's event as the user's key or click would, e.g. Raise(board, "OnClick", EventArgs.Empty).
    ''' </summary>
    Public Shared Sub Raise(control As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Public Shared Sub Wait(milliseconds As Integer)
        Dim watch = Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

End Class
