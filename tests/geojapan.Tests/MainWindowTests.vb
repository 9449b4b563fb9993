''' <summary>
''' Tests the main window through three paths: the start routine run as a modal loop, hover
''' highlighting driven by raised MouseMove events, and quitting through a separate mono process
''' clicked with xdotool. Each test wraps a Harness, so the current directory is a fresh predata
''' folder and the default form instances are cleared afterwards.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartOpensTheWindowCentredWithEveryHighlightHidden()
        Using New Harness()
            ' Main is passed as the show step, so the assertions run inside the message loop it
            ' starts. Closing w is the act's job, and any exception raised there is rethrown by
            ' Modal once the loop returns.
            Harness.Modal(Of Frmgeojapan)(AddressOf Frmgeojapan.Main,
                Sub(w)
                    Assert.True(w.Visible)
                    ' Integer division centres the window: with a 1920-wide screen and an 800-wide
                    ' window, Left must be 560.
                    Assert.Equal((Screen.PrimaryScreen.Bounds.Width - w.Width) \ 2, w.Left)
                    Assert.Equal((Screen.PrimaryScreen.Bounds.Height - w.Height) \ 2, w.Top)
                    For i As Short = 1 To 47
                        Assert.False(w.kencg(i).Visible)
                    Next
                    w.Close()
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub HoverLightsOnlyThatPrefectureAndMovesTheRegionMarker()
        Using New Harness()
            Dim w As Frmgeojapan = Harness.Forms.Frmgeojapan
            w.Show()
            ' Hovering keng5 first shows that moving to keng2 clears the earlier highlight, so
            ' only kencg(2) stays visible.
            Harness.MouseMove(w.keng5)
            Harness.MouseMove(w.keng2)
            For i As Short = 1 To 47
                Assert.Equal(i = 2, w.kencg(i).Visible)
            Next
            Harness.MouseMove(w.op3)
            Assert.True(w.opcg.Visible)
            Assert.Equal(103, w.opcg.Top)
            Harness.MouseMove(w.op7)
            Assert.Equal(203, w.opcg.Top)
            ' Leaving for image10 hides both the region marker and the prefecture highlight.
            Harness.MouseMove(w.image10)
            Assert.False(w.opcg.Visible)
            Assert.False(w.kencg(2).Visible)
        End Using
    End Sub

    ''' <summary>
    ''' 終了 ends the whole process, so the program runs in a process of its own and the
    ''' menu is clicked on its window.
    ''' </summary>
    <Fact>
    Public Sub QuitEndsTheProgram()
        Using h As New Harness()
            Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "geojapan.exe")
            ' The working directory is the harness folder, so the separate process finds the same
            ' predata files.
            Dim start As New ProcessStartInfo("mono", """" & exe & """") With {.WorkingDirectory = h.Root, .UseShellExecute = False}
            ' Window ids already titled "My…" are recorded first, so the new window is found by
            ' set difference.
            Dim before As String() = Xdotool("search --name ^My").Split(CChar(vbLf))
            Using p As Process = Process.Start(start)
                Dim window As String = Nothing
                ' Polls up to 60 times at 500 ms, about 30 seconds; if nothing appears, window
                ' stays Nothing.
                For i As Integer = 1 To 60
                    window = Xdotool("search --name ^My").Split(CChar(vbLf)).Except(before).FirstOrDefault()
                    If window IsNot Nothing Then Exit For
                    Threading.Thread.Sleep(500)
                Next
                Assert.False(p.HasExited)
                ' The window may show before its menu takes clicks, so the click is repeated.
                For i As Integer = 1 To 20
                    Xdotool("mousemove --window " & window & " 20 10 click 1")
                    ' Each attempt waits up to one second for the exit, giving twenty tries in
                    ' all.
                    If p.WaitForExit(1000) Then Exit For
                Next
                Assert.True(p.HasExited)
                Assert.Equal(0, p.ExitCode)
            End Using
        End Using
    End Sub

    Private Shared Function Xdotool(ByVal args As String) As String
        Using p As Process = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Output is read to the end before waiting, so a full pipe cannot stall the child
            ' process.
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

End Class
