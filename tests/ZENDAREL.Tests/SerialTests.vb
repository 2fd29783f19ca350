Imports System.IO.Ports
Imports System.Reflection

''' <summary>
''' Form1 on one end of a socat pty pair, the test on the other: what the form sends and how it takes
''' the controller's frames.
''' </summary>
Public Class SerialTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own temp folder for the pty links, so tests never share a port
    ''' pair.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "zendarel-pty-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly socat As Process
    Private ReadOnly controller As SerialPort
    Private ReadOnly form As ZENDAREL.Form1

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' socat joins two ptys, so bytes written to one link arrive at the other. raw and echo=0
        ' pass them unaltered and never echo them back to the sender.
        socat = Process.Start(New ProcessStartInfo("socat", $"pty,raw,echo=0,link={folder}/form pty,raw,echo=0,link={folder}/controller") With {.UseShellExecute = False})
        Dim waited = Stopwatch.StartNew()
        ' Waits up to 5 s for both links to appear. If they do not, opening the controller end
        ' below fails instead of the test hanging.
        While Not (File.Exists(Path.Combine(folder, "form")) AndAlso File.Exists(Path.Combine(folder, "controller"))) AndAlso waited.ElapsedMilliseconds < 5000
            Threading.Thread.Sleep(50)
        End While
        ' The test's end uses the same 9600 8N1 settings the form is expected to use. ReadLine
        ' returns one CRLF-terminated command and throws after 3 s if none arrives.
        controller = New SerialPort(Path.Combine(folder, "controller"), 9600, Parity.None, 8, StopBits.One) With {.ReadTimeout = 3000, .NewLine = vbCrLf}
        controller.Open()
        ' Opens the Connect screen, types the form's pty path, connects, and then returns to the
        ' Control screen, so every test starts connected on the Control screen.
        form = ShowForm1()
        form.Button_connect.PerformClick()
        form.cmbPort.Text = Path.Combine(folder, "form")
        form.btnConnect.PerformClick()
        form.Button_control.PerformClick()
    End Sub

    ''' <summary>
    ''' The form is disposed first so its port closes while the ptys still exist. socat is then
    ''' stopped, which removes the links, and the folder is deleted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        controller.Close()
        socat.Kill()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Writes a frame as the controller would and lets the form's port raise DataReceived, as Windows does.</summary>
    Private Sub Receive(frame As String)
        controller.Write(frame)
        Dim waited = Stopwatch.StartNew()
        ' Waits up to 3 s until the whole frame sits in the form's input buffer, so the handler
        ' sees it complete in one read.
        While form.SerialPort1.BytesToRead < frame.Length AndAlso waited.ElapsedMilliseconds < 3000
            Threading.Thread.Sleep(20)
        End While
        ' Calls SerialPort's non-public OnDataReceived through reflection with Nothing as the
        ' event args, raising the form's handler directly.
        GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing).Invoke(form.SerialPort1, {Nothing})
    End Sub

    <Fact>
    Public Sub ConnectOpensThePortAt9600And8N1AndDisconnectClosesIt()
        Assert.True(form.SerialPort1.IsOpen)
        Assert.Equal(Path.Combine(folder, "form"), form.SerialPort1.PortName)
        Assert.Equal(9600, form.SerialPort1.BaudRate)
        Assert.Equal(8, form.SerialPort1.DataBits)
        Assert.Equal(Parity.None, form.SerialPort1.Parity)
        Assert.Equal(StopBits.One, form.SerialPort1.StopBits)
        Assert.False(form.btnConnect.Enabled)
        Assert.True(form.btnDisconnect.Enabled)

        ' Disconnect lives on the Connect screen, which the constructor left for the Control
        ' screen.
        form.Button_connect.PerformClick()
        form.btnDisconnect.PerformClick()
        Assert.False(form.SerialPort1.IsOpen)
        Assert.True(form.btnConnect.Enabled)
        Assert.False(form.btnDisconnect.Enabled)

        ' No pty exists behind this path, so the open fails. The form shows a message box, which
        ' is closed here, and the port and buttons stay disconnected.
        form.cmbPort.Text = Path.Combine(folder, "missing")
        Assert.True(ClosesAMessageBox(AddressOf form.btnConnect.PerformClick))
        Assert.False(form.SerialPort1.IsOpen)
        Assert.True(form.btnConnect.Enabled)
        Assert.False(form.btnDisconnect.Enabled)
    End Sub

    <Fact>
    Public Sub SlidersButtonsAndCalibrateSendTheirCommands()
        form.TrackBarV1.Value = 5
        CallHidden(form.TrackBarV1, "OnScroll", EventArgs.Empty)
        ' Slider value 5 goes out as "&V1" plus a two-digit value, "&V105", and each step button
        ' resends the new value (6 gives "&V106").
        Assert.Equal("&V105", controller.ReadLine())
        Assert.Equal(5, form.BunifuGaugeV1.Value)
        form.Button_valve1_inc.PerformClick()
        Assert.Equal("&V106", controller.ReadLine())
        Assert.Equal(6, form.BunifuGaugeV1.Value)
        form.Button_valve1_dec.PerformClick()
        Assert.Equal("&V105", controller.ReadLine())
        Assert.Equal(5, form.BunifuGaugeV1.Value)

        ' Pump 1's off button sends "&P100".
        form.Buttonoff1.PerformClick()
        Assert.Equal("&P100", controller.ReadLine())

        ' One bypass step moves the slider to 1 and sends "&V401", while the gauge shows 2, twice
        ' the slider value.
        form.Button_bypass1_inc.PerformClick()
        Assert.Equal("&V401", controller.ReadLine())
        Assert.Equal(1, form.TrackBar_bypass1.Value)
        Assert.Equal(2, form.BunifuGauge_bypass1.Value)

        ' Calibrate sends "&V4H" with no digits and resets both the slider and the gauge to 0.
        form.Button_bypass1_calibrate.PerformClick()
        Assert.Equal("&V4H", controller.ReadLine())
        Assert.Equal(0, form.TrackBar_bypass1.Value)
        Assert.Equal(0, form.BunifuGauge_bypass1.Value)
    End Sub

    <Fact>
    Public Sub AFrameFillsTheReadingsAndTheirBarsAndOtherFramesAreIgnored()
        ' A frame is "$F" followed by four four-digit fields and "*", then CRLF. The text boxes
        ' keep the leading zeros, and the bars take the numbers, with 71 shown as 50 on the second
        ' bar.
        Receive("$F:0012:0071:0005:0034*" & vbCrLf)
        Assert.Equal({"0012", "0071", "0005", "0034"}, {form.Text_FLOW1.Text, form.Text_FLOW2.Text, form.Text_FLOW3.Text, form.Text_FLOW4.Text})
        Assert.Equal({12, 50, 5, 34}, {form.BunifuProgressBarFlow1.Value, form.BunifuProgressBarFlow2.Value, form.BunifuProgressBarFlow3.Value, form.BunifuProgressBarFlow4.Value})

        ' One frame starts with "#" and the other has a five-digit last field; after both, the
        ' readings from the first frame are unchanged.
        Receive("#F:0020:0020:0020:0020*" & vbCrLf)
        Receive("$F:0020:0020:0020:00200*" & vbCrLf)
        Assert.Equal({"0012", "0071", "0005", "0034"}, {form.Text_FLOW1.Text, form.Text_FLOW2.Text, form.Text_FLOW3.Text, form.Text_FLOW4.Text})
        Assert.Equal(12, form.BunifuProgressBarFlow1.Value)
    End Sub

    <Fact>
    Public Sub RefreshListsThePortsAgain()
        ' The list is emptied first, so the names checked afterwards can only have come from
        ' Refresh.
        form.cmbPort.Items.Clear()
        form.Button_connect.PerformClick()
        form.Button_refresh.PerformClick()
        Assert.Equal(SerialPort.GetPortNames(), form.cmbPort.Items.Cast(Of String)().ToArray())
    End Sub
End Class
