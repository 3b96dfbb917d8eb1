''' <summary>
''' Sub Main and app_config.xml.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub MainShowsTheBoardOnTheWholeScreenUnderItalianCulture()
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim seen As String = Nothing
        ' Main waits on the board: it is read, then closed. Maximized, it covers the screen once the
        ' window manager has placed it.
        Answer(Sub(board)
                   Wait(1000)
                   seen = String.Join(" ", board.Bounds = Screen.PrimaryScreen.Bounds, CType(board, frmMain).lblpre_01.Text, Threading.Thread.CurrentThread.CurrentCulture.Name)
                   board.Close()
               End Sub)
        Main()
        Assert.Equal("True #0007 it-IT", seen)
    End Sub

    <Fact>
    Public Sub ConfigurationDropsTheNfoodPrefixes()
        WriteConfig("127.0.0.1," & Port, "NFOOD_Cassa", "nfood_Segreta_NFOOD_")
        getXMLConnection()
        Assert.Equal("cassa", MSQL_User)
        Assert.Equal("Segreta_NFOOD_", MSQL_Password)
        Assert.Equal("127.0.0.1," & Port, MSQL_Server)
        Assert.Equal("NetFood", MSQL_Database)
    End Sub

    <Fact>
    Public Sub WithoutConfigurationTheProgramShowsItsMessageAndEnds()
        ' The built program runs in a folder of its own, where app_config.xml is missing.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        For Each file In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            If Path.GetFileName(file) <> "app_config.xml" Then IO.File.Copy(file, Path.Combine(folder, Path.GetFileName(file)))
        Next
        Dim start As New ProcessStartInfo("mono", Path.Combine(folder, "NetFoodOrderMonitor.exe"))
        start.UseShellExecute = False
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim watch = Stopwatch.StartNew()
        Using program = Process.Start(start)
            Assert.True(program.WaitForExit(10000))
            Assert.Equal(0, program.ExitCode)
        End Using
        ' Its message closes itself after 2.5 seconds.
        Assert.InRange(watch.ElapsedMilliseconds, 2500, 10000)
        Directory.Delete(folder, True)
    End Sub

End Class
