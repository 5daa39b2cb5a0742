<Assembly: CollectionBehavior(DisableTestParallelization:=True, MaxParallelThreads:=1)>

' Joins the tests to the program as it joins itself: the My.Forms default instances, their
' events and timers, and a pump for the message loop that the program otherwise runs.
Module Pet

    ''' <summary>
    ''' Shows the shared frmMain default instance if it is hidden and pumps messages once, so its
    ''' Load and first events have run before a test touches it.
    ''' </summary>
    Function Walker() As Moorhuhn.NET.frmMain
        Dim f = Moorhuhn.NET.My.MyProject.Forms.frmMain
        If Not f.Visible Then f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Polls done, pumping messages and sleeping 2 ms between tries. It returns False once more
    ''' than ms milliseconds pass, so a caller's Assert.True fails instead of hanging.
    ''' </summary>
    Function PumpUntil(ByVal done As Func(Of Boolean), Optional ByVal ms As Integer = 3000) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do Until done()
            If watch.ElapsedMilliseconds > ms Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(2)
        Loop
        Return True
    End Function

    Sub Mouse(ByVal f As Form, ByVal handler As String, ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        ' Control's OnMouseDown, OnMouseMove and OnMouseUp are protected, so they are invoked
        ' through reflection, which raises the form's mouse events with one click and no wheel
        ' delta.
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(f, New Object() {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    Function Xdotool(ByVal args As String) As String
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("xdotool", args) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        ' Reading all of the output before waiting means the wait cannot stall on a full output
        ' pipe.
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return text
    End Function

    ''' <summary>
    ''' A bitmap of one colour, 108 by 101, that tests put in place of walker frames so that the
    ''' pixel at (5,5) shows which image is on screen.
    ''' </summary>
    Function Blank(ByVal c As Color) As Bitmap
        Dim b As New Bitmap(108, 101)
        Using g = Graphics.FromImage(b)
            g.Clear(c)
        End Using
        Return b
    End Function
End Module
