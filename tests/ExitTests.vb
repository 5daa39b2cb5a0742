''' <summary>
''' Runs the built program under mono and works it only through xdotool. The test right-clicks the
''' window to bring up its menu and clicks the menu's bottom item, and the program's process must
''' then exit. New windows are found by comparing xdotool's list of visible window ids before and
''' after each step.
''' </summary>
Public Class ExitTests

    ' The built program runs in a child process on the test's display: End ends its whole process.
    <Fact>
    Sub ExitFromTheMenuEndsTheProgram()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MoorhuhnNET.exe")
        Dim before = Windows()
        ' The path is wrapped in quotes so that a path containing spaces arrives as a single
        ' argument.
        Using program = Diagnostics.Process.Start("mono", """" & exe & """")
            Try
                Dim window = NewWindow(before, 20000)
                before = Windows()
                ' The pointer lands 50 pixels inside the window's top-left corner, and the right
                ' click opens the menu.
                Xdotool("windowmove " & window & " 600 400 mousemove 650 450 click 3")
                Dim menu = NewWindow(before, 5000)
                Dim height = CInt(Text.RegularExpressions.Regex.Match(Xdotool("getwindowgeometry --shell " & menu), "HEIGHT=(\d+)").Groups(1).Value)
                ' Clicks 40 pixels in from the left and 10 pixels above the menu's bottom edge.
                ' That is the last item, which MenuTests lists as "Выход".
                Xdotool("mousemove --window " & menu & " 40 " & (height - 10) & " click 1")
                Assert.True(program.WaitForExit(10000))
            Finally
                ' Kills the program if it has not exited, so a failed test does not leave it
                ' running.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    Private Function Windows() As String()
        ' An empty name pattern matches every visible window. Each id is on its own line.
        Return Xdotool("search --onlyvisible --name """"").Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Function NewWindow(ByVal before As String(), ByVal ms As Integer) As String
        Dim found As String = Nothing
        Assert.True(PumpUntil(Function()
                                  ' The first id that was not in the earlier snapshot is taken as
                                  ' the new window.
                                  found = Windows().Except(before).FirstOrDefault()
                                  Return found IsNot Nothing
                              End Function, ms))
        Return found
    End Function
End Class
