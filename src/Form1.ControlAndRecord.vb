' Drives the main form's four screens (Control, Connect/Record, Profile and Setting) and keeps a
' timed log of readings. Valve and pump minus buttons step their sliders down and reuse the slider
' Scroll handlers. Bypass buttons and sliders mirror the slider value on a gauge and send a text
' command on SerialPort1 when it is open. Recording state is shared by Start, Stop and the clock
' timer through recording, rec_delay, rec_delay_count and sec_test. Start sets the flag and writes
' a header, the clock tick counts whole seconds and appends a line every rec_delay seconds, and
' Stop clears the flag and the timers.
Imports System.IO
Imports Bunifu
Imports BunifuAnimatorNS

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared with upper bound 100, so it holds 101 elements, indexes 0 to 100.
    ''' </summary>
    Private rev_buff(100) As Int32

    Public pw_ok As Boolean = False

    'setting

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "DISPLAY_CONTROL"

    ''' <summary>
    ''' Steps the slider down by one and then calls its Scroll handler directly, because setting
    ''' Value in code does not raise Scroll, so whatever that handler drives would otherwise miss
    ''' the change. The Value &gt; 0 check keeps the slider from going below 0. The other valve and
    ''' pump minus buttons below follow the same pattern.
    ''' </summary>
    Private Sub Button_valve1_dec_Click(sender As Object, e As EventArgs) Handles Button_valve1_dec.Click
        If (TrackBarV1.Value > 0) Then
            TrackBarV1.Value = TrackBarV1.Value - 1
            TrackBarV1_Scroll(TrackBarV1, EventArgs.Empty)
        End If
    End Sub

    Private Sub Button_valve2_dec_Click(sender As Object, e As EventArgs) Handles Button_valve2_dec.Click
        If (TrackBarV2.Value > 0) Then
            TrackBarV2.Value = TrackBarV2.Value - 1
            TrackBarV2_Scroll(TrackBarV2, EventArgs.Empty)
        End If
    End Sub

    Private Sub Button_valve3_dec_Click(sender As Object, e As EventArgs) Handles Button_valve3_dec.Click
        If (TrackBarV3.Value > 0) Then
            TrackBarV3.Value = TrackBarV3.Value - 1
            TrackBarV3_Scroll(TrackBarV3, EventArgs.Empty)
        End If
    End Sub

    Private Sub Button_pump1_dec_Click(sender As Object, e As EventArgs) Handles Button_pump1_dec.Click
        If (TrackBarP1.Value > 0) Then
            TrackBarP1.Value = TrackBarP1.Value - 1
            TrackBarP1_Scroll(TrackBarP1, EventArgs.Empty)
        End If
    End Sub

    Private Sub Button_pump2_dec_Click(sender As Object, e As EventArgs) Handles Button_pump2_dec.Click
        If (TrackBarP2.Value > 0) Then
            TrackBarP2.Value = TrackBarP2.Value - 1
            TrackBarP2_Scroll(TrackBarP2, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Calibration zeroes both the gauge and the slider for bypass 1 and sends &amp;V4H instead of
    ''' a number. The on-screen reset happens whether or not the port is open.
    ''' </summary>
    Private Sub Button_bypass1_calibrate_Click(sender As Object, e As EventArgs) Handles Button_bypass1_calibrate.Click
        BunifuGauge_bypass1.Value = 0
        TrackBar_bypass1.Value = 0

        If SerialPort1.IsOpen = True Then
            SerialPort1.Write("&V4H" & vbCrLf)
        End If

    End Sub


    ''' <summary>
    ''' Same as bypass 1 calibration, with command &amp;V5H.
    ''' </summary>
    Private Sub Button_bypass2_calibrate_Click(sender As Object, e As EventArgs) Handles Button_bypass2_calibrate.Click
        BunifuGauge_bypass2.Value = 0
        TrackBar_bypass2.Value = 0
        If SerialPort1.IsOpen = True Then
            SerialPort1.Write("&V5H" & vbCrLf)
        End If
    End Sub

    ''' <summary>
    ''' The buttons keep the slider within 0 to 50, and the gauge shows twice that, 0 to 100. The
    ''' command is &amp;V4 followed by two digits, ended by CR LF: value 7 is padded to &amp;V407,
    ''' 23 gives &amp;V423 and 50 gives &amp;V450.
    ''' </summary>
    Private Sub Button_bypass1_inc_Click(sender As Object, e As EventArgs) Handles Button_bypass1_inc.Click
        If (TrackBar_bypass1.Value < 50) Then
            TrackBar_bypass1.Value = TrackBar_bypass1.Value + 1
            BunifuGauge_bypass1.Value = TrackBar_bypass1.Value * 2
            If SerialPort1.IsOpen = True Then
                If (TrackBar_bypass1.Value < 10) Then
                    SerialPort1.Write("&V40" & TrackBar_bypass1.Value & vbCrLf)
                Else
                    SerialPort1.Write("&V4" & TrackBar_bypass1.Value & vbCrLf)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the plus button: it stops at 0, so the lowest command it sends is &amp;V400.
    ''' </summary>
    Private Sub Button_bypass1_dec_Click(sender As Object, e As EventArgs) Handles Button_bypass1_dec.Click
        If (TrackBar_bypass1.Value > 0) Then
            TrackBar_bypass1.Value = TrackBar_bypass1.Value - 1
            BunifuGauge_bypass1.Value = TrackBar_bypass1.Value * 2

            If SerialPort1.IsOpen = True Then
                If (TrackBar_bypass1.Value < 10) Then
                    SerialPort1.Write("&V40" & TrackBar_bypass1.Value & vbCrLf)
                Else
                    SerialPort1.Write("&V4" & TrackBar_bypass1.Value & vbCrLf)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Bypass 2 uses prefix &amp;V5 with the same zero padding; stepping from 10 down to 9 sends
    ''' &amp;V509.
    ''' </summary>
    Private Sub Button_bypass2_dec_Click(sender As Object, e As EventArgs) Handles Button_bypass2_dec.Click
        If (TrackBar_bypass2.Value > 0) Then
            TrackBar_bypass2.Value = TrackBar_bypass2.Value - 1
            BunifuGauge_bypass2.Value = TrackBar_bypass2.Value * 2
            If SerialPort1.IsOpen = True Then
                If (TrackBar_bypass2.Value < 10) Then
                    SerialPort1.Write("&V50" & TrackBar_bypass2.Value & vbCrLf)
                Else
                    SerialPort1.Write("&V5" & TrackBar_bypass2.Value & vbCrLf)
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Capped at 50, so the highest command sent is &amp;V550 and the gauge then reads 100.
    ''' </summary>
    Private Sub Button_bypass2_inc_Click(sender As Object, e As EventArgs) Handles Button_bypass2_inc.Click
        If (TrackBar_bypass2.Value < 50) Then
            TrackBar_bypass2.Value = TrackBar_bypass2.Value + 1
            BunifuGauge_bypass2.Value = TrackBar_bypass2.Value * 2
            If SerialPort1.IsOpen = True Then
                If (TrackBar_bypass2.Value < 10) Then
                    SerialPort1.Write("&V50" & TrackBar_bypass2.Value & vbCrLf)
                Else
                    SerialPort1.Write("&V5" & TrackBar_bypass2.Value & vbCrLf)
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Fires when the user moves the slider; the gauge and command follow its value with the same
    ''' padding as the buttons. No 0 to 50 cap is applied here, so the range comes from the slider's
    ''' own Minimum and Maximum.
    ''' </summary>
    Private Sub TrackBar_bypass2_Scroll(sender As Object, e As EventArgs) Handles TrackBar_bypass2.Scroll
        BunifuGauge_bypass2.Value = TrackBar_bypass2.Value * 2
        If SerialPort1.IsOpen = True Then
            If (TrackBar_bypass2.Value < 10) Then
                SerialPort1.Write("&V50" & TrackBar_bypass2.Value & vbCrLf)
            Else
                SerialPort1.Write("&V5" & TrackBar_bypass2.Value & vbCrLf)
            End If
        End If
    End Sub

    Private Sub Button_control_Click(sender As Object, e As EventArgs)
        Panel_display.Visible = True
        Panel_connect.Visible = False

    End Sub


    Private Sub Button10_Click(sender As Object, e As EventArgs)
        Panel_connect.Visible = True
        Panel_display.Visible = False

    End Sub

#End Region

#Region "RECORD_CONTROL"


    ''' <summary>
    ''' Clearing recording makes the clock tick stop logging and set rec_delay_count back to 0 on
    ''' its next pass, so a later Start counts from zero. No file is open here, since each write
    ''' opens and closes the log.
    ''' </summary>
    Private Sub Button_stop_record_Click(sender As Object, e As EventArgs) Handles Button_stop_record.Click
        Label_REC.Visible = False
        recording = False

        TimerREC.Enabled = False
        TimerREC_DELAY.Enabled = False

    End Sub

    Private Sub Button_start_record_Click(sender As Object, e As EventArgs) Handles Button_start_record.Click
        ' Text_time_rec must hold a whole number of at least 1; other text is refused before REC is
        ' shown, and a running recording keeps its interval.
        Dim delay As Integer
        If Not Int32.TryParse(Text_time_rec.Text, delay) OrElse delay < 1 Then
            MsgBox("Record Time must be a whole number of seconds, 1 or more.")
            Return
        End If
        Label_REC.Visible = True

        rec_delay = delay

        ' recording is the flag: the clock tick logs only while it is set, and Stop clears it.
        ' Label_REC.Visible cannot serve, since it reads False while the Control screen is hidden.
        recording = True
        If recording Then
            ' rec_delay feeds both the clock tick's second count and this Interval; the check
            ' above keeps it at 1 or more, as a timer Interval must be positive.
            TimerREC_DELAY.Interval = rec_delay
            Label_REC.ForeColor = Color.Red
            TimerREC.Enabled = True

            ' The log sits beside the executable, named from Txt_save_file plus .log. AppendText
            ' creates the file if it is missing, so repeated starts add a new header block to the
            ' same file instead of replacing it.
            Dim recfile_path As String = Application.StartupPath() & "\" & Txt_save_file.Text & ".log"
            Dim sw As StreamWriter = File.AppendText(recfile_path)
            sw.WriteLine("----------- START REC " & Now() & " ---------")
            sw.WriteLine("Record = " + rec_delay.ToString + " mS /")
            ' The column order here matches the data line built in the clock tick, so change both
            ' together.
            sw.WriteLine(" DD MM YYY /HH MM SS /FLOW1/FLOW2/FLOW3/FLOW4/VALVE1/VALVE2/VALVE3/PUMP1/PUMP2/Bypass1/Bypass2")
            sw.Close()
        End If
    End Sub

    ''' <summary>
    ''' The first TimerREC tick after Start turns itself off and enables TimerREC_DELAY with the
    ''' current rec_delay, so it fires once per Start; the label turns green.
    ''' </summary>
    Private Sub TimerREC_Tick(sender As Object, e As EventArgs) Handles TimerREC.Tick
        TimerREC_DELAY.Interval = rec_delay
        TimerREC.Enabled = False
        TimerREC_DELAY.Enabled = True
        Label_REC.ForeColor = Color.Green

    End Sub


    Private Sub TimerREC_DELAY_Tick(sender As Object, e As EventArgs) Handles TimerREC_DELAY.Tick

    End Sub

    ''' <summary>
    ''' Refreshes the clock label on every tick and drives recording. sec_test holds the last second
    ''' seen, so however often the timer ticks, rec_delay_count rises only once per change of the
    ''' wall-clock second. A tick late enough to skip a whole second counts that gap as one.
    ''' </summary>
    Private Sub Timer_time_display_Tick(sender As Object, e As EventArgs) Handles Timer_time_display.Tick
        Dim myTime As DateTime = DateTime.Now
        Label_time.Text = myTime.ToString("ddd/d/MM/yyyy HH:mm:ss")

        If recording Then
            If (sec_test <> myTime.Second) Then
                sec_test = myTime.Second
                rec_delay_count = rec_delay_count + 1
                ' When the count reaches rec_delay, a line is appended with the time, the four
                ' flow boxes as displayed and the seven gauge values. The label shows red on that
                ' second and green on the others.
                If rec_delay_count = rec_delay Then
                    Label_REC.ForeColor = Color.Red

                    Dim recfile_path As String = Application.StartupPath() & "\" & Txt_save_file.Text & ".log"
                    Dim sw As StreamWriter = File.AppendText(recfile_path)

                    sw.WriteLine(Now() & "  / " & Text_FLOW1.Text & " / " & Text_FLOW2.Text & " / " & Text_FLOW3.Text & " / " & Text_FLOW4.Text & " / " & BunifuGaugeV1.Value & " / " & BunifuGaugeV2.Value & " / " & BunifuGaugeV3.Value & " / " & BunifuGaugeP1.Value & " / " & BunifuGaugeP2.Value & " / " & BunifuGauge_bypass1.Value & " / " & BunifuGauge_bypass2.Value)
                    sw.Close()

                Else
                    Label_REC.ForeColor = Color.Green
                End If
                ' With rec_delay = 5 a line is written at count 5 and the count is reset to 0, so
                ' lines come every 5 seconds.
                If rec_delay_count >= rec_delay Then
                    rec_delay_count = 0
                End If


            End If

        Else
            ' Holding the count at 0 while idle means the first line after Start comes after
            ' rec_delay counted seconds.
            rec_delay_count = 0
        End If


    End Sub
#End Region

    ''' <summary>
    ''' Same as the bypass 2 slider, with prefix &amp;V4.
    ''' </summary>
    Private Sub TrackBar_bypass1_Scroll(sender As Object, e As EventArgs) Handles TrackBar_bypass1.Scroll
        BunifuGauge_bypass1.Value = TrackBar_bypass1.Value * 2
        If SerialPort1.IsOpen = True Then
            If (TrackBar_bypass1.Value < 10) Then
                SerialPort1.Write("&V40" & TrackBar_bypass1.Value & vbCrLf)
            Else
                SerialPort1.Write("&V4" & TrackBar_bypass1.Value & vbCrLf)
            End If
        End If

    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising the form's closing events or running any
    ''' cleanup there.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        End

    End Sub


    ''' <summary>
    ''' Each of the four screen buttons sets the header text and top bar colour, shows its own panel
    ''' and hides the other three. Exactly one of the four panels is therefore visible afterwards.
    ''' </summary>
    Private Sub Button_setting_Click(sender As Object, e As EventArgs) Handles Button_setting.Click

        Label_header.Text = "Setting"
        Panel_top.BackColor = Color.Red

        Panel_setting.Visible = True
        Panel_connect.Visible = False
        Panel_display.Visible = False
        Panel_profile.Visible = False
    End Sub

    Private Sub Button_profile_Click(sender As Object, e As EventArgs) Handles Button_profile.Click

        Label_header.Text = "Profile"
        Panel_top.BackColor = Color.Orange

        Panel_profile.Visible = True
        Panel_connect.Visible = False
        Panel_setting.Visible = False
        Panel_display.Visible = False

    End Sub

    Private Sub Button_control_Click_1(sender As Object, e As EventArgs) Handles Button_control.Click
        Label_header.Text = "Control"
        Panel_top.BackColor = Color.BlueViolet

        Panel_display.Visible = True
        Panel_connect.Visible = False
        Panel_profile.Visible = False
        Panel_setting.Visible = False

    End Sub

    Private Sub Button_connect_Click(sender As Object, e As EventArgs) Handles Button_connect.Click
        Label_header.Text = "Connect/Record"
        Panel_top.BackColor = Color.DodgerBlue

        Panel_connect.Visible = True
        Panel_display.Visible = False
        Panel_profile.Visible = False
        Panel_setting.Visible = False

    End Sub

    ''' <summary>
    ''' Stores the file name and record time as typed and persists them with Save; the time is
    ''' parsed only when Start is pressed.
    ''' </summary>
    Private Sub Button_save_record_Click(sender As Object, e As EventArgs) Handles Button_save_record.Click

        My.Settings.record_file_name = Txt_save_file.Text
        My.Settings.record_time = Text_time_rec.Text
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Copies the semi and auto flow and delay boxes into the user settings as typed and writes
    ''' them all out in one Save call.
    ''' </summary>
    Private Sub Button_save_setting_Click(sender As Object, e As EventArgs) Handles Button_save_setting.Click

        My.Settings.semi_flow1 = TextBox_semi_flow1.Text
        My.Settings.semi_flow2 = TextBox_semi_flow2.Text
        My.Settings.semi_flow3 = TextBox_semi_flow3.Text
        My.Settings.semi_delay = TextBox_semi_delay.Text

        My.Settings.auto_delay = TextBox_auto_delay.Text
        My.Settings.auto_flow1 = TextBox_auto_flow1.Text
        My.Settings.auto_flow2 = TextBox_auto_flow2.Text
        My.Settings.auto_flow3 = TextBox_auto_flow3.Text

        My.Settings.Save()

    End Sub
End Class
