''' <summary>
''' Starts the built program on the test display and watches its windows with xdotool; the
''' splash's hand-over to the main window is also tried in this process.
''' </summary>
Public Class StartTests

    Private Function Xdotool(args As String) As String()
        Dim p = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim out = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return out.Split({ChrW(10), "="c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ' Windows left by other tests in this process stay mapped on the display, and xdotool's --pid
    ' finds no pid on Mono's windows, so only windows that were not there before the start count.
    Private Before As String()

    ' One value (WIDTH, HEIGHT) of a window's geometry.
    Private Function Geometry(id As String, key As String) As Integer
        Dim shell = Xdotool("getwindowgeometry --shell " & id)
        Return CInt(shell(Array.IndexOf(shell, key) + 1))
    End Function

    Private Function Windows(name As String) As String()
        Return Xdotool("search --onlyvisible --name """ & name & """").Except(Before).ToArray()
    End Function

    ' The main window is the wide one; the splash's title label has the same name.
    Private Function MainWindow() As String
        Return Windows("^Cipher Bot 2010$").FirstOrDefault(Function(id) Geometry(id, "WIDTH") > 800)
    End Function

    Private Function WaitFor(found As Func(Of Boolean), seconds As Integer) As Boolean
        Dim clock = Stopwatch.StartNew()
        Do Until found()
            If clock.Elapsed.TotalSeconds > seconds Then Return False
            Threading.Thread.Sleep(250)
        Loop
        Return True
    End Function

    <Fact>
    Public Sub SplashThenMainWindowThenExit()
        Before = Xdotool("search --onlyvisible --name .")
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & New Uri(GetType(CipherBot2010.Form1).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False})
        Try
            Dim splash = Function() Windows("^Version 1.0.0.0$").Length > 0
            Assert.True(WaitFor(splash, 20))
            Assert.Null(MainWindow())
            Assert.True(WaitFor(Function() MainWindow() IsNot Nothing, 30))
            Assert.False(splash())
            ' The Exit button's centre, (777, 487) of the designer's 827 x 511, scaled to the window.
            Dim main = MainWindow()
            Dim x = 777 * Geometry(main, "WIDTH") \ 827
            Dim y = 487 * Geometry(main, "HEIGHT") \ 511
            Xdotool("mousemove --window " & main & " " & x & " " & y & " click 1")
            Assert.True(program.WaitForExit(10000))
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    ' The splash shows the main window once, and closing the main window with its close box
    ' closes the hidden splash, the program's main form, too.
    <Fact>
    Public Sub ClosingMainWindowClosesSplash()
        Dim splash As New CipherBot2010.SplashScreen1
        splash.Show()
        Dim main As Form = Nothing
        Assert.True(WaitFor(Function()
                                Application.DoEvents()
                                main = Application.OpenForms.OfType(Of CipherBot2010.Form1).FirstOrDefault(Function(f) f.Visible)
                                Return main IsNot Nothing
                            End Function, 20))
        Assert.False(splash.Visible)
        main.Close()
        Application.DoEvents()
        Assert.True(splash.IsDisposed)
    End Sub

End Class
