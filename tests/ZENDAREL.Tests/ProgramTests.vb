''' <summary>The program as a user starts it, under the display, moved and ended with the mouse through xdotool.</summary>
Public Class ProgramTests

    ''' <summary>
    ''' Runs xdotool with these arguments and waits up to 20 s, killing it if it is still running.
    ''' Its standard output is returned trimmed, and the callers parse window ids or KEY=value lines
    ''' out of it.
    ''' </summary>
    Private Shared Function Xdotool(args As String) As String
        Dim info As New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using tool = Process.Start(info)
            If Not tool.WaitForExit(20000) Then tool.Kill()
            Return tool.StandardOutput.ReadToEnd().Trim()
        End Using
    End Function

    ''' <summary>
    ''' Turns the KEY=value lines of "getwindowgeometry --shell" into a dictionary keyed by name (X,
    ''' Y and WIDTH are used here). A line without "=" or with a non-numeric value makes
    ''' ToDictionary or CInt throw.
    ''' </summary>
    Private Shared Function Geometry(window As String) As Dictionary(Of String, Integer)
        Return Xdotool("getwindowgeometry --shell " & window).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries) _
            .Select(Function(line) line.Split("="c)).ToDictionary(Function(pair) pair(0), Function(pair) CInt(pair(1)))
    End Function

    ''' <summary>
    ''' Runs the program as on a machine that lists no serial ports: in a mount namespace of its own,
    ''' /dev holds only what Mono needs.
    ''' </summary>
    Private Const NoPorts As String = "-m sh -c 'mount --bind /dev /mnt && mount -t tmpfs none /dev && for node in null zero random urandom; do touch /dev/$node && mount --bind /mnt/$node /dev/$node; done && exec mono ZENDAREL.exe'"

    <Fact>
    Public Sub WithNoPortsTheProgramStartsTheTopBarDragsTheWindowAndTheCornerPictureEndsIt()
        ' unshare -m gives the shell its own mount namespace, so the tmpfs laid over /dev hides
        ' the serial devices from this program only. The working directory is the test output
        ' folder, so ZENDAREL.exe is found there.
        Dim start As New ProcessStartInfo("unshare", NoPorts) With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        Using program = Process.Start(start)
            Try
                ' --sync blocks until a visible window titled "FLOW CONTROL" exists; only the
                ' first id in the newline-separated list is used.
                Dim window = Xdotool("search --sync --onlyvisible --name ""FLOW CONTROL""").Split({vbLf}, StringSplitOptions.None)(0)
                Threading.Thread.Sleep(1000)
                Dim before = Geometry(window)
                ' The grab point is 300 px right of and 20 px below the window origin, a spot in
                ' the top bar.
                Dim x = before("X") + 300, y = before("Y") + 20
                ' Presses there and drags in two steps to +50, +40 before releasing. For example,
                ' an origin of (100, 200) grabs at (400, 220) and releases at (450, 260), so the
                ' window should end at (150, 240).
                Xdotool($"mousemove {x} {y} mousedown 1 sleep 0.3 mousemove {x + 25} {y + 20} sleep 0.3 mousemove {x + 50} {y + 40} sleep 0.3 mouseup 1 sleep 0.5")
                Dim after = Geometry(window)
                Assert.Equal(before("X") + 50, after("X"))
                Assert.Equal(before("Y") + 40, after("Y"))

                ' Clicks 15 px in from the right edge and 15 px down from the top, where the
                ' corner picture is; the program then has 10 s to exit.
                Xdotool($"mousemove {after("X") + after("WIDTH") - 15} {after("Y") + 15} click 1")
                Assert.True(program.WaitForExit(10000))
            Finally
                ' A failed assertion still kills the program, so no window is left running for
                ' later tests.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
