<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The forms share one display, so the tests run one at a time.
Public Class FormTests

    ' Runs the message loop until done returns True, for at most five seconds.
    Private Shared Function Pump(done As Func(Of Boolean)) As Boolean
        Dim watch = Stopwatch.StartNew()
        Do Until done()
            If watch.ElapsedMilliseconds > 5000 Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    Private Shared Function MenuItem(form As Form1, menu As String, item As String) As ToolStripMenuItem
        ' Items are matched by their exact visible text, so renaming a caption breaks these tests;
        ' First throws when nothing matches, and Cast throws if any item in that menu is not a
        ' ToolStripMenuItem, such as a separator.
        Dim top = form.MainMenuStrip.Items.Cast(Of ToolStripMenuItem)().First(Function(i) i.Text = menu)
        If item Is Nothing Then Return top
        Return top.DropDownItems.Cast(Of ToolStripMenuItem)().First(Function(i) i.Text = item)
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        ' The built assembly is launched under mono as a separate process, with its path quoted so
        ' that spaces survive.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & New Uri(GetType(Form1).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False})
            Try
                ' WaitForExit returns True only if the process ended within 4000 ms, so the test
                ' passes only while the program is still running after four seconds.
                Assert.False(program.WaitForExit(4000), "the program ended at once")
            Finally
                ' Killing the process keeps its window from outliving the test.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub InfoPcFillsTheInfoWindow()
        Using main As New Form1()
            main.Show()
            MenuItem(main, "info pc", Nothing).PerformClick()
            Dim info As Form = Nothing
            Assert.True(Pump(Function()
                                 info = Application.OpenForms("Form2")
                                 ' The label changes from "espere..." only once Form2 has filled
                                 ' itself, so polling for that change waits for the data rather
                                 ' than just for the window.
                                 Return info IsNot Nothing AndAlso info.Controls("osnamelbl").Text <> "espere..."
                             End Function), "the Info window did not fill itself")
            Dim computer As New Microsoft.VisualBasic.Devices.ComputerInfo()
            Assert.Equal(computer.OSFullName, info.Controls("osnamelbl").Text)
            ' Integer division by 1048576 bytes gives whole megabytes, so 8589934592 bytes must
            ' show as "8192 MB".
            Assert.Equal((computer.TotalPhysicalMemory \ 1048576) & " MB", info.Controls("RAMT").Text)
            ' CPU and RAM usage change from moment to moment, so only the " %" suffix is checked.
            Assert.EndsWith(" %", info.Controls("cpulbl").Text)
            Assert.EndsWith(" %", info.Controls("RAMP").Text)
            ' Using disposes only the main form, so the Info window is closed here.
            info.Close()
        End Using
    End Sub

    <Theory>
    <InlineData("Hibernar", "Activar (admin)", "powercfg.exe /hibernate on")>
    <InlineData("Hibernar", "Desactivar (admin)", "powercfg.exe /hibernate off")>
    <InlineData("Energia", "Apagar", "shutdown /s /t 0")>
    <InlineData("Energia", "Reiniciar", "shutdown /r /t 0")>
    <InlineData("Energia", "Cerrar Seccion", "shutdown /l")>
    <InlineData("Energia", "Hibernar", "shutdown /h")>
    <InlineData("RAM", "Limpieza normal", "EmptyStandbyList.exe modifiedpagelist", "EmptyStandbyList.exe standbylist")>
    <InlineData("RAM", "Limpieza Avanzada", "EmptyStandbyList.exe workingsets")>
    <InlineData("RAM", "Limpieza Completa", "EmptyStandbyList.exe workingsets", "EmptyStandbyList.exe modifiedpagelist", "EmptyStandbyList.exe standbylist")>
    Public Sub MenuItemRunsItsCommands(menu As String, item As String, ParamArray commands As String())
        ' Without the stand-ins first on PATH, these items would run the machine's own commands.
        Dim firstOnPath = Environment.GetEnvironmentVariable("PATH").Split(Path.PathSeparator)(0)
        Assert.True(File.Exists(Path.Combine(firstOnPath, "shutdown")) AndAlso Path.GetFileName(firstOnPath) = "stubs", "stubs/ must be first on PATH")
        Dim log = Path.GetTempFileName()
        ' Processes started by the click inherit this variable and write each command line to the
        ' log file.
        Environment.SetEnvironmentVariable("OPTIMIZADOR_STUBS_LOG", log)
        Try
            Using main As New Form1()
                MenuItem(main, menu, item).PerformClick()
                ' Shell does not wait, and two commands may finish in any order.
                Pump(Function() File.ReadAllLines(log).Length >= commands.Length)
                ' Pump's timeout is ignored here, so a missing command surfaces as a mismatch in
                ' this comparison, which ignores order but not count.
                Assert.Equal(commands.OrderBy(Function(c) c), File.ReadAllLines(log).OrderBy(Function(c) c))
            End Using
        Finally
            File.Delete(log)
        End Try
    End Sub
End Class
