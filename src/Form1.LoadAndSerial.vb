' Connects the form to a serial device and restores the saved inputs when the form loads. The load
' handler lists the ports, picks the first one, and copies each stored setting into its text box.
' Connecting opens the port at 9600 baud, 8 data bits, no parity and one stop bit. After that,
' incoming bytes are gathered one at a time into the shared buffer rev_buff, using rev_buffptr as
' the write position. A carriage return or a full buffer hands the frame to exec_buff, which
' checks its shape and then calls update_UI to show four flow readings and recompute the load-cell
' values.
Imports Bunifu.Framework.UI
Imports Bunifu.Framework.Lib
Imports System.ComponentModel
Imports System.Threading


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This must run before the preselect on the next line, because cmbPort has no items until
        ' the refresh handler fills it. The sender passed in is the form, not the refresh button.
        Button_refresh_Click(Me, EventArgs.Empty)
        ' Preselects the first port in the list, when one is listed.
        If cmbPort.Items.Count > 0 Then cmbPort.Text = cmbPort.Items(0)
        ' Only the baud rate is set here. The other line settings and the port name are applied in
        ' btnConnect_Click, so the port is always reconfigured just before it opens.
        SerialPort1.BaudRate = 9600

        ' Each box below is filled from the user setting with the matching name. There are seven
        ' groups of 31 boxes (three valve, two pump, two bypass), each numbered 00 to 30, so
        ' renaming a control or a setting means changing both sides of the pair.
        Text_control_v1_00.Text = My.Settings.valve1_00
        Text_control_v1_01.Text = My.Settings.valve1_01
        Text_control_v1_02.Text = My.Settings.valve1_02
        Text_control_v1_03.Text = My.Settings.valve1_03
        Text_control_v1_04.Text = My.Settings.valve1_04
        Text_control_v1_05.Text = My.Settings.valve1_05
        Text_control_v1_06.Text = My.Settings.valve1_06
        Text_control_v1_07.Text = My.Settings.valve1_07
        Text_control_v1_08.Text = My.Settings.valve1_08
        Text_control_v1_09.Text = My.Settings.valve1_09
        Text_control_v1_10.Text = My.Settings.valve1_10
        Text_control_v1_11.Text = My.Settings.valve1_11
        Text_control_v1_12.Text = My.Settings.valve1_12
        Text_control_v1_13.Text = My.Settings.valve1_13
        Text_control_v1_14.Text = My.Settings.valve1_14
        Text_control_v1_15.Text = My.Settings.valve1_15
        Text_control_v1_16.Text = My.Settings.valve1_16
        Text_control_v1_17.Text = My.Settings.valve1_17
        Text_control_v1_18.Text = My.Settings.valve1_18
        Text_control_v1_19.Text = My.Settings.valve1_19
        Text_control_v1_20.Text = My.Settings.valve1_20
        Text_control_v1_21.Text = My.Settings.valve1_21
        Text_control_v1_22.Text = My.Settings.valve1_22
        Text_control_v1_23.Text = My.Settings.valve1_23
        Text_control_v1_24.Text = My.Settings.valve1_24
        Text_control_v1_25.Text = My.Settings.valve1_25
        Text_control_v1_26.Text = My.Settings.valve1_26
        Text_control_v1_27.Text = My.Settings.valve1_27
        Text_control_v1_28.Text = My.Settings.valve1_28
        Text_control_v1_29.Text = My.Settings.valve1_29
        Text_control_v1_30.Text = My.Settings.valve1_30




        Text_control_v2_00.Text = My.Settings.valve2_00
        Text_control_v2_01.Text = My.Settings.valve2_01
        Text_control_v2_02.Text = My.Settings.valve2_02
        Text_control_v2_03.Text = My.Settings.valve2_03
        Text_control_v2_04.Text = My.Settings.valve2_04
        Text_control_v2_05.Text = My.Settings.valve2_05
        Text_control_v2_06.Text = My.Settings.valve2_06
        Text_control_v2_07.Text = My.Settings.valve2_07
        Text_control_v2_08.Text = My.Settings.valve2_08
        Text_control_v2_09.Text = My.Settings.valve2_09
        Text_control_v2_10.Text = My.Settings.valve2_10
        Text_control_v2_11.Text = My.Settings.valve2_11
        Text_control_v2_12.Text = My.Settings.valve2_12
        Text_control_v2_13.Text = My.Settings.valve2_13
        Text_control_v2_14.Text = My.Settings.valve2_14
        Text_control_v2_15.Text = My.Settings.valve2_15
        Text_control_v2_16.Text = My.Settings.valve2_16
        Text_control_v2_17.Text = My.Settings.valve2_17
        Text_control_v2_18.Text = My.Settings.valve2_18
        Text_control_v2_19.Text = My.Settings.valve2_19
        Text_control_v2_20.Text = My.Settings.valve2_20
        Text_control_v2_21.Text = My.Settings.valve2_21
        Text_control_v2_22.Text = My.Settings.valve2_22
        Text_control_v2_23.Text = My.Settings.valve2_23
        Text_control_v2_24.Text = My.Settings.valve2_24
        Text_control_v2_25.Text = My.Settings.valve2_25
        Text_control_v2_26.Text = My.Settings.valve2_26
        Text_control_v2_27.Text = My.Settings.valve2_27
        Text_control_v2_28.Text = My.Settings.valve2_28
        Text_control_v2_29.Text = My.Settings.valve2_29
        Text_control_v2_30.Text = My.Settings.valve2_30


        Text_control_v3_00.Text = My.Settings.valve3_00
        Text_control_v3_01.Text = My.Settings.valve3_01
        Text_control_v3_02.Text = My.Settings.valve3_02
        Text_control_v3_03.Text = My.Settings.valve3_03
        Text_control_v3_04.Text = My.Settings.valve3_04
        Text_control_v3_05.Text = My.Settings.valve3_05
        Text_control_v3_06.Text = My.Settings.valve3_06
        Text_control_v3_07.Text = My.Settings.valve3_07
        Text_control_v3_08.Text = My.Settings.valve3_08
        Text_control_v3_09.Text = My.Settings.valve3_09
        Text_control_v3_10.Text = My.Settings.valve3_10
        Text_control_v3_11.Text = My.Settings.valve3_11
        Text_control_v3_12.Text = My.Settings.valve3_12
        Text_control_v3_13.Text = My.Settings.valve3_13
        Text_control_v3_14.Text = My.Settings.valve3_14
        Text_control_v3_15.Text = My.Settings.valve3_15
        Text_control_v3_16.Text = My.Settings.valve3_16
        Text_control_v3_17.Text = My.Settings.valve3_17
        Text_control_v3_18.Text = My.Settings.valve3_18
        Text_control_v3_19.Text = My.Settings.valve3_19
        Text_control_v3_20.Text = My.Settings.valve3_20
        Text_control_v3_21.Text = My.Settings.valve3_21
        Text_control_v3_22.Text = My.Settings.valve3_22
        Text_control_v3_23.Text = My.Settings.valve3_23
        Text_control_v3_24.Text = My.Settings.valve3_24
        Text_control_v3_25.Text = My.Settings.valve3_25
        Text_control_v3_26.Text = My.Settings.valve3_26
        Text_control_v3_27.Text = My.Settings.valve3_27
        Text_control_v3_28.Text = My.Settings.valve3_28
        Text_control_v3_29.Text = My.Settings.valve3_29
        Text_control_v3_30.Text = My.Settings.valve3_30

        Text_control_P1_00.Text = My.Settings.pump1_00
        Text_control_P1_01.Text = My.Settings.pump1_01
        Text_control_P1_02.Text = My.Settings.pump1_02
        Text_control_P1_03.Text = My.Settings.pump1_03
        Text_control_P1_04.Text = My.Settings.pump1_04
        Text_control_P1_05.Text = My.Settings.pump1_05
        Text_control_P1_06.Text = My.Settings.pump1_06
        Text_control_P1_07.Text = My.Settings.pump1_07
        Text_control_P1_08.Text = My.Settings.pump1_08
        Text_control_P1_09.Text = My.Settings.pump1_09
        Text_control_P1_10.Text = My.Settings.pump1_10
        Text_control_P1_11.Text = My.Settings.pump1_11
        Text_control_P1_12.Text = My.Settings.pump1_12
        Text_control_P1_13.Text = My.Settings.pump1_13
        Text_control_P1_14.Text = My.Settings.pump1_14
        Text_control_P1_15.Text = My.Settings.pump1_15
        Text_control_P1_16.Text = My.Settings.pump1_16
        Text_control_P1_17.Text = My.Settings.pump1_17
        Text_control_P1_18.Text = My.Settings.pump1_18
        Text_control_P1_19.Text = My.Settings.pump1_19
        Text_control_P1_20.Text = My.Settings.pump1_20
        Text_control_P1_21.Text = My.Settings.pump1_21
        Text_control_P1_22.Text = My.Settings.pump1_22
        Text_control_P1_23.Text = My.Settings.pump1_23
        Text_control_P1_24.Text = My.Settings.pump1_24
        Text_control_P1_25.Text = My.Settings.pump1_25
        Text_control_P1_26.Text = My.Settings.pump1_26
        Text_control_P1_27.Text = My.Settings.pump1_27
        Text_control_P1_28.Text = My.Settings.pump1_28
        Text_control_P1_29.Text = My.Settings.pump1_29
        Text_control_P1_30.Text = My.Settings.pump1_30

        Text_control_P2_00.Text = My.Settings.pump2_00
        Text_control_P2_01.Text = My.Settings.pump2_01
        Text_control_P2_02.Text = My.Settings.pump2_02
        Text_control_P2_03.Text = My.Settings.pump2_03
        Text_control_P2_04.Text = My.Settings.pump2_04
        Text_control_P2_05.Text = My.Settings.pump2_05
        Text_control_P2_06.Text = My.Settings.pump2_06
        Text_control_P2_07.Text = My.Settings.pump2_07
        Text_control_P2_08.Text = My.Settings.pump2_08
        Text_control_P2_09.Text = My.Settings.pump2_09
        Text_control_P2_10.Text = My.Settings.pump2_10
        Text_control_P2_11.Text = My.Settings.pump2_11
        Text_control_P2_12.Text = My.Settings.pump2_12
        Text_control_P2_13.Text = My.Settings.pump2_13
        Text_control_P2_14.Text = My.Settings.pump2_14
        Text_control_P2_15.Text = My.Settings.pump2_15
        Text_control_P2_16.Text = My.Settings.pump2_16
        Text_control_P2_17.Text = My.Settings.pump2_17
        Text_control_P2_18.Text = My.Settings.pump2_18
        Text_control_P2_19.Text = My.Settings.pump2_19
        Text_control_P2_20.Text = My.Settings.pump2_20
        Text_control_P2_21.Text = My.Settings.pump2_21
        Text_control_P2_22.Text = My.Settings.pump2_22
        Text_control_P2_23.Text = My.Settings.pump2_23
        Text_control_P2_24.Text = My.Settings.pump2_24
        Text_control_P2_25.Text = My.Settings.pump2_25
        Text_control_P2_26.Text = My.Settings.pump2_26
        Text_control_P2_27.Text = My.Settings.pump2_27
        Text_control_P2_28.Text = My.Settings.pump2_28
        Text_control_P2_29.Text = My.Settings.pump2_29
        Text_control_P2_30.Text = My.Settings.pump2_30

        Text_control_B1_00.Text = My.Settings.bypass1_00
        Text_control_B1_01.Text = My.Settings.bypass1_01
        Text_control_B1_02.Text = My.Settings.bypass1_02
        Text_control_B1_03.Text = My.Settings.bypass1_03
        Text_control_B1_04.Text = My.Settings.bypass1_04
        Text_control_B1_05.Text = My.Settings.bypass1_05
        Text_control_B1_06.Text = My.Settings.bypass1_06
        Text_control_B1_07.Text = My.Settings.bypass1_07
        Text_control_B1_08.Text = My.Settings.bypass1_08
        Text_control_B1_09.Text = My.Settings.bypass1_09
        Text_control_B1_10.Text = My.Settings.bypass1_10
        Text_control_B1_11.Text = My.Settings.bypass1_11
        Text_control_B1_12.Text = My.Settings.bypass1_12
        Text_control_B1_13.Text = My.Settings.bypass1_13
        Text_control_B1_14.Text = My.Settings.bypass1_14
        Text_control_B1_15.Text = My.Settings.bypass1_15
        Text_control_B1_16.Text = My.Settings.bypass1_16
        Text_control_B1_17.Text = My.Settings.bypass1_17
        Text_control_B1_18.Text = My.Settings.bypass1_18
        Text_control_B1_19.Text = My.Settings.bypass1_19
        Text_control_B1_20.Text = My.Settings.bypass1_20
        Text_control_B1_21.Text = My.Settings.bypass1_21
        Text_control_B1_22.Text = My.Settings.bypass1_22
        Text_control_B1_23.Text = My.Settings.bypass1_23
        Text_control_B1_24.Text = My.Settings.bypass1_24
        Text_control_B1_25.Text = My.Settings.bypass1_25
        Text_control_B1_26.Text = My.Settings.bypass1_26
        Text_control_B1_27.Text = My.Settings.bypass1_27
        Text_control_B1_28.Text = My.Settings.bypass1_28
        Text_control_B1_29.Text = My.Settings.bypass1_29
        Text_control_B1_30.Text = My.Settings.bypass1_30

        Text_control_B2_00.Text = My.Settings.bypass2_00
        Text_control_B2_01.Text = My.Settings.bypass2_01
        Text_control_B2_02.Text = My.Settings.bypass2_02
        Text_control_B2_03.Text = My.Settings.bypass2_03
        Text_control_B2_04.Text = My.Settings.bypass2_04
        Text_control_B2_05.Text = My.Settings.bypass2_05
        Text_control_B2_06.Text = My.Settings.bypass2_06
        Text_control_B2_07.Text = My.Settings.bypass2_07
        Text_control_B2_08.Text = My.Settings.bypass2_08
        Text_control_B2_09.Text = My.Settings.bypass2_09
        Text_control_B2_10.Text = My.Settings.bypass2_10
        Text_control_B2_11.Text = My.Settings.bypass2_11
        Text_control_B2_12.Text = My.Settings.bypass2_12
        Text_control_B2_13.Text = My.Settings.bypass2_13
        Text_control_B2_14.Text = My.Settings.bypass2_14
        Text_control_B2_15.Text = My.Settings.bypass2_15
        Text_control_B2_16.Text = My.Settings.bypass2_16
        Text_control_B2_17.Text = My.Settings.bypass2_17
        Text_control_B2_18.Text = My.Settings.bypass2_18
        Text_control_B2_19.Text = My.Settings.bypass2_19
        Text_control_B2_20.Text = My.Settings.bypass2_20
        Text_control_B2_21.Text = My.Settings.bypass2_21
        Text_control_B2_22.Text = My.Settings.bypass2_22
        Text_control_B2_23.Text = My.Settings.bypass2_23
        Text_control_B2_24.Text = My.Settings.bypass2_24
        Text_control_B2_25.Text = My.Settings.bypass2_25
        Text_control_B2_26.Text = My.Settings.bypass2_26
        Text_control_B2_27.Text = My.Settings.bypass2_27
        Text_control_B2_28.Text = My.Settings.bypass2_28
        Text_control_B2_29.Text = My.Settings.bypass2_29
        Text_control_B2_30.Text = My.Settings.bypass2_30


        ' These settings are copied as stored text, without parsing. An empty or malformed setting
        ' shows up as-is in its box.
        Txt_save_file.Text = My.Settings.record_file_name
        Text_time_rec.Text = My.Settings.record_time
        TextBox_semi_flow1.Text = My.Settings.semi_flow1
        TextBox_semi_flow2.Text = My.Settings.semi_flow2
        TextBox_semi_flow3.Text = My.Settings.semi_flow3
        TextBox_semi_delay.Text = My.Settings.semi_delay
        TextBox_auto_flow1.Text = My.Settings.auto_flow1
        TextBox_auto_flow2.Text = My.Settings.auto_flow2
        TextBox_auto_flow3.Text = My.Settings.auto_flow3
        TextBox_auto_delay.Text = My.Settings.auto_delay
    End Sub
    ''' <summary>
    ''' Reapplies all line settings on every click. Changing them while the port is already open
    ''' only affects that open port.
    ''' </summary>
    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        Try
            SerialPort1.PortName = cmbPort.Text
            SerialPort1.BaudRate = 9600
            SerialPort1.Parity = IO.Ports.Parity.None
            SerialPort1.StopBits = IO.Ports.StopBits.One
            SerialPort1.DataBits = 8
            ' Blocking reads such as ReadByte give up after 1000 ms and throw a TimeoutException.
            ' The receive handler only reads when BytesToRead is above zero.
            SerialPort1.ReadTimeout = 1000
            ' A click on an open port does not reopen it. It sends the single character "0" to the
            ' device instead.
            If SerialPort1.IsOpen Then
                SerialPort1.Write("0")
            Else
                ' Open throws if the port is missing or already in use, and PortName if none is
                ' named. The buttons only change after a successful open.
                SerialPort1.Open()
                ' Connect is disabled so that a later click cannot reach the write branch through
                ' this button. Disconnect becomes the way to close the port.
                btnConnect.Enabled = False
                btnDisconnect.Enabled = True
                ' This pause runs on the UI thread, so the form stops responding for 100 ms after
                ' each successful open.
                Thread.Sleep(100)
            End If
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ArgumentException
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists the ports, at start and again on each click. The typed port name is left as it is.
    ''' </summary>
    Private Sub Button_refresh_Click(sender As Object, e As EventArgs) Handles Button_refresh.Click
        ' The list is stored in the shared field myPort. When no ports exist the array is empty,
        ' UBound returns -1, and the loop below adds nothing.
        myPort = IO.Ports.SerialPort.GetPortNames()
        cmbPort.Items.Clear()
        For i As Integer = 0 To UBound(myPort)
            cmbPort.Items.Add(myPort(i))
        Next
    End Sub
    ''' <summary>
    ''' SerialPort raises this event on a worker thread, not the UI thread. That is why the UI is
    ''' reached only through update_UI, which marshals the call back.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Bytes are read one at a time until the driver buffer is empty. A frame can span several
        ' events, because rev_buffptr and rev_buff keep their values between calls.
        While SerialPort1.BytesToRead > 0
            Dim rev_byte As Integer
            rev_byte = SerialPort1.ReadByte
            Debug.Print(Chr(rev_byte))
            Select Case rev_byte
                ' Each of the five start characters restarts the frame. It goes into slot 0 and
                ' the next byte will go into slot 1, so any partial frame in progress is
                ' abandoned.
                Case Asc("@")
                    rev_buffptr = 1
                    rev_buff(0) = rev_byte
                Case Asc("#")
                    rev_buffptr = 1
                    rev_buff(0) = rev_byte
                Case Asc("%")
                    rev_buffptr = 1
                    rev_buff(0) = rev_byte
                Case Asc("&")
                    rev_buffptr = 1
                    rev_buff(0) = rev_byte
                Case Asc("$")
                    rev_buffptr = 1
                    rev_buff(0) = rev_byte
                ' The carriage return is not stored. It only triggers processing of whatever the
                ' buffer holds.
                Case Asc(vbCr)
                    Call exec_buff()
                ' The '*' is written at the current position, but the position does not advance.
                ' For a '$' frame with 21 data bytes, rev_buffptr is 22, so the '*' lands in slot
                ' 22, which is where exec_buff checks for it.
                Case Asc("*")
                    rev_buff(rev_buffptr) = rev_byte
                    ' When '*' arrives at position 48, slot 49 is cleared to zero to end the text,
                    ' and the frame is processed immediately without waiting for the carriage
                    ' return.
                    If rev_buffptr = 48 Then
                        rev_buff(50 - 1) = &H0
                        Call exec_buff()
                    End If
                Case Else
                    rev_buff(rev_buffptr) = rev_byte
                    ' The position stops growing at 50, so once the buffer is full each further
                    ' data byte overwrites slot 50.
                    If rev_buffptr < 50 Then rev_buffptr = rev_buffptr + 1
            End Select
        End While
    End Sub
    Private Sub exec_buff()
        ' A frame is accepted only if it starts with '$' and has '*' in slot 22. Frames started by
        ' '@', '#', '%' or '&' reach this point but are ignored. The plain And evaluates both
        ' comparisons.
        If (rev_buff(0) = Asc("$") And rev_buff(22) = Asc("*")) Then
            Dim temp As String
            Dim count As Integer
            count = 0
            temp = ""
            ' The text is built from slot 0 up to the first zero byte. That can run past the '*'
            ' at slot 22 into bytes left over from earlier frames.
            While rev_buff(count) <> 0
                temp += Chr(rev_buff(count))
                count += 1
            End While
            ' The frame is split on ':' into the shared textsplit array. update_UI below reads
            ' fixed slots of rev_buff directly rather than these pieces.
            textsplit = temp.Split(":")
            Call update_UI()
        End If
    End Sub
    Public Sub update_UI()
        ' When called from the receive thread, Invoke runs this method again on the UI thread.
        ' Invoke waits until it finishes, so the receive loop cannot overwrite rev_buff while the
        ' boxes read it.
        If (Me.InvokeRequired) Then
            Me.Invoke(New MethodInvoker(AddressOf update_UI))
        Else
            ' Each flow value is four characters at fixed positions: slots 3–6, 8–11, 13–16 and
            ' 18–21. The single slots 7, 12 and 17 between them are skipped. For example, a frame
            ' laid out as "$xx0123:0456:0789:1011*" fills the four boxes with 0123, 0456, 0789 and
            ' 1011.
            Text_FLOW1.Text = Chr(rev_buff(3)) + Chr(rev_buff(4)) + Chr(rev_buff(5)) + Chr(rev_buff(6))
            Text_FLOW2.Text = Chr(rev_buff(8)) + Chr(rev_buff(9)) + Chr(rev_buff(10)) + Chr(rev_buff(11))
            Text_FLOW3.Text = Chr(rev_buff(13)) + Chr(rev_buff(14)) + Chr(rev_buff(15)) + Chr(rev_buff(16))
            Text_FLOW4.Text = Chr(rev_buff(18)) + Chr(rev_buff(19)) + Chr(rev_buff(20)) + Chr(rev_buff(21))

            ' Each load-cell value is its raw reading minus its offset, divided by its divisor.
            ' For example, a reading of 1500 with offset 500 and divisor 10 gives 100. These
            ' values depend on fields set elsewhere and are not taken from the received frame.
            int_Data_A = (int_loadcell1 - int_Over_A) / Div1
            int_Data_B = (int_loadcell2 - int_Over_B) / Div2

            int_Data_C = (int_loadcell3 - int_Over_C) / Div3
            int_Data_D = (int_loadcell4 - int_Over_D) / Div4
            ' Only the fourth value gets an extra factor of 10. A computed 50 is stored as 500.
            int_Data_D = (int_Data_D * 10)
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The components container is only released when Dispose is called directly, that is,
            ' when disposing is True and the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
