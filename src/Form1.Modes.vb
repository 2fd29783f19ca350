' Switches the form between manual, semi-automatic and automatic runs using two timers and fields
' shared across clicks. Starting semi-auto reads a delay and three row indices from text boxes,
' copies the chosen row of setpoint boxes into the table_ fields, then pushes those values into
' trackbars, gauges and, if the serial port is open, short text commands; its timer starts last.
' Starting auto only stores its delay and three indices and starts its own timer, whose tick
' re-reads the delay. Both stop buttons reset the label and disable both timers. The table_ fields
' persist between clicks, so a channel whose index matches no row keeps its earlier setpoints.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Work runs in a fixed order: timer interval, row indices, table lookup, then one output
    ''' channel after another, and finally enabling the timer. A throw at any step ends the click at
    ''' that point, and every step already done stays done.
    ''' </summary>
    Private Sub Button_start_semi_auto_Click(sender As Object, e As EventArgs) Handles Button_start_semi_auto.Click
        '-----MODE----
        Label_MODE.Text = "SEMI AUTO"


        '----SEMI AUTO----
        semi_auto_delay = Int32.Parse(TextBox_semi_delay.Text)

        ' Timer.Interval rejects values below 1 with ArgumentOutOfRangeException, so a delay of 0
        ' or less ends the click here, before any row index is read.
        Timer_semi_auto.Interval = semi_auto_delay

        ' The timer is enabled only after every setpoint below is applied. If a parse throws (empty
        ' or non-numeric text, or a number outside the Int32 range), no setpoints are applied and
        ' this click starts no run.
        semi_auto_flow1 = Int32.Parse(TextBox_semi_flow1.Text)
        ' Each flow value is a row index, not a setpoint. It selects which numbered row of
        ' Text_control_ boxes supplies that channel's values below.
        semi_auto_flow2 = Int32.Parse(TextBox_semi_flow2.Text)
        semi_auto_flow3 = Int32.Parse(TextBox_semi_flow3.Text)

        '------SETPOINT SEMI AUTO-----
        If semi_auto_flow1 = 0 Then
            ' The three parses run in turn. If the second box is not a number, table_valve1
            ' already holds its new value while the pump and bypass fields keep their old ones.
            table_valve1 = Int32.Parse(Text_control_v1_00.Text)
            table_pump1 = Int32.Parse(Text_control_P1_00.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_00.Text)
        End If
        If semi_auto_flow2 = 0 Then
            table_valve2 = Int32.Parse(Text_control_v2_00.Text)
            table_pump2 = Int32.Parse(Text_control_P2_00.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_00.Text)
        End If
        If semi_auto_flow3 = 0 Then
            table_valve3 = Int32.Parse(Text_control_v3_00.Text)
        End If

        ' Row 1 follows the same pattern, reading the boxes ending in _01. Only one of these
        ' blocks per channel can match, because each compares against a different constant.
        If semi_auto_flow1 = 1 Then
            table_valve1 = Int32.Parse(Text_control_v1_01.Text)
            table_pump1 = Int32.Parse(Text_control_P1_01.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_01.Text)
        End If
        If semi_auto_flow2 = 1 Then
            table_valve2 = Int32.Parse(Text_control_v2_01.Text)
            table_pump2 = Int32.Parse(Text_control_P2_01.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_01.Text)
        End If
        If semi_auto_flow3 = 1 Then
            table_valve3 = Int32.Parse(Text_control_v3_01.Text)
        End If

        If semi_auto_flow1 = 2 Then
            table_valve1 = Int32.Parse(Text_control_v1_02.Text)
            table_pump1 = Int32.Parse(Text_control_P1_02.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_02.Text)
        End If
        If semi_auto_flow2 = 2 Then
            table_valve2 = Int32.Parse(Text_control_v2_02.Text)
            table_pump2 = Int32.Parse(Text_control_P2_02.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_02.Text)
        End If
        If semi_auto_flow3 = 2 Then
            table_valve3 = Int32.Parse(Text_control_v3_02.Text)
        End If

        If semi_auto_flow1 = 3 Then
            table_valve1 = Int32.Parse(Text_control_v1_03.Text)
            table_pump1 = Int32.Parse(Text_control_P1_03.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_03.Text)
        End If
        If semi_auto_flow2 = 3 Then
            table_valve2 = Int32.Parse(Text_control_v2_03.Text)
            table_pump2 = Int32.Parse(Text_control_P2_03.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_03.Text)
        End If
        If semi_auto_flow3 = 3 Then
            table_valve3 = Int32.Parse(Text_control_v3_03.Text)
        End If

        If semi_auto_flow1 = 4 Then
            table_valve1 = Int32.Parse(Text_control_v1_04.Text)
            table_pump1 = Int32.Parse(Text_control_P1_04.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_04.Text)
        End If
        If semi_auto_flow2 = 4 Then
            table_valve2 = Int32.Parse(Text_control_v2_04.Text)
            table_pump2 = Int32.Parse(Text_control_P2_04.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_04.Text)
        End If
        If semi_auto_flow3 = 4 Then
            table_valve3 = Int32.Parse(Text_control_v3_04.Text)
        End If

        If semi_auto_flow1 = 5 Then
            table_valve1 = Int32.Parse(Text_control_v1_05.Text)
            table_pump1 = Int32.Parse(Text_control_P1_05.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_05.Text)
        End If
        If semi_auto_flow2 = 5 Then
            table_valve2 = Int32.Parse(Text_control_v2_05.Text)
            table_pump2 = Int32.Parse(Text_control_P2_05.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_05.Text)
        End If
        If semi_auto_flow3 = 5 Then
            table_valve3 = Int32.Parse(Text_control_v3_05.Text)
        End If

        If semi_auto_flow1 = 6 Then
            table_valve1 = Int32.Parse(Text_control_v1_06.Text)
            table_pump1 = Int32.Parse(Text_control_P1_06.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_06.Text)
        End If
        If semi_auto_flow2 = 6 Then
            table_valve2 = Int32.Parse(Text_control_v2_06.Text)
            table_pump2 = Int32.Parse(Text_control_P2_06.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_06.Text)
        End If
        If semi_auto_flow3 = 6 Then
            table_valve3 = Int32.Parse(Text_control_v3_06.Text)
        End If

        If semi_auto_flow1 = 7 Then
            table_valve1 = Int32.Parse(Text_control_v1_07.Text)
            table_pump1 = Int32.Parse(Text_control_P1_07.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_07.Text)
        End If
        If semi_auto_flow2 = 7 Then
            table_valve2 = Int32.Parse(Text_control_v2_07.Text)
            table_pump2 = Int32.Parse(Text_control_P2_07.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_07.Text)
        End If
        If semi_auto_flow3 = 7 Then
            table_valve3 = Int32.Parse(Text_control_v3_07.Text)
        End If

        If semi_auto_flow1 = 8 Then
            table_valve1 = Int32.Parse(Text_control_v1_08.Text)
            table_pump1 = Int32.Parse(Text_control_P1_08.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_08.Text)
        End If
        If semi_auto_flow2 = 8 Then
            table_valve2 = Int32.Parse(Text_control_v2_08.Text)
            table_pump2 = Int32.Parse(Text_control_P2_08.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_08.Text)
        End If
        If semi_auto_flow3 = 8 Then
            table_valve3 = Int32.Parse(Text_control_v3_08.Text)
        End If

        If semi_auto_flow1 = 9 Then
            table_valve1 = Int32.Parse(Text_control_v1_09.Text)
            table_pump1 = Int32.Parse(Text_control_P1_09.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_09.Text)
        End If
        If semi_auto_flow2 = 9 Then
            table_valve2 = Int32.Parse(Text_control_v2_09.Text)
            table_pump2 = Int32.Parse(Text_control_P2_09.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_09.Text)
        End If
        If semi_auto_flow3 = 9 Then
            table_valve3 = Int32.Parse(Text_control_v3_09.Text)
        End If

        ' From row 10 on, the two-digit suffix is the index itself, for example index 10 reads the
        ' boxes ending in _10.
        If semi_auto_flow1 = 10 Then
            table_valve1 = Int32.Parse(Text_control_v1_10.Text)
            table_pump1 = Int32.Parse(Text_control_P1_10.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_10.Text)
        End If
        If semi_auto_flow2 = 10 Then
            table_valve2 = Int32.Parse(Text_control_v2_10.Text)
            table_pump2 = Int32.Parse(Text_control_P2_10.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_10.Text)
        End If
        If semi_auto_flow3 = 10 Then
            table_valve3 = Int32.Parse(Text_control_v3_10.Text)
        End If

        If semi_auto_flow1 = 11 Then
            table_valve1 = Int32.Parse(Text_control_v1_11.Text)
            table_pump1 = Int32.Parse(Text_control_P1_11.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_11.Text)
        End If
        If semi_auto_flow2 = 11 Then
            table_valve2 = Int32.Parse(Text_control_v2_11.Text)
            table_pump2 = Int32.Parse(Text_control_P2_11.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_11.Text)
        End If
        If semi_auto_flow3 = 11 Then
            table_valve3 = Int32.Parse(Text_control_v3_11.Text)
        End If

        If semi_auto_flow1 = 12 Then
            table_valve1 = Int32.Parse(Text_control_v1_12.Text)
            table_pump1 = Int32.Parse(Text_control_P1_12.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_12.Text)
        End If
        If semi_auto_flow2 = 12 Then
            table_valve2 = Int32.Parse(Text_control_v2_12.Text)
            table_pump2 = Int32.Parse(Text_control_P2_12.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_12.Text)
        End If
        If semi_auto_flow3 = 12 Then
            table_valve3 = Int32.Parse(Text_control_v3_12.Text)
        End If

        If semi_auto_flow1 = 13 Then
            table_valve1 = Int32.Parse(Text_control_v1_13.Text)
            table_pump1 = Int32.Parse(Text_control_P1_13.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_13.Text)
        End If
        If semi_auto_flow2 = 13 Then
            table_valve2 = Int32.Parse(Text_control_v2_13.Text)
            table_pump2 = Int32.Parse(Text_control_P2_13.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_13.Text)
        End If
        If semi_auto_flow3 = 13 Then
            table_valve3 = Int32.Parse(Text_control_v3_13.Text)
        End If

        If semi_auto_flow1 = 14 Then
            table_valve1 = Int32.Parse(Text_control_v1_14.Text)
            table_pump1 = Int32.Parse(Text_control_P1_14.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_14.Text)
        End If
        If semi_auto_flow2 = 14 Then
            table_valve2 = Int32.Parse(Text_control_v2_14.Text)
            table_pump2 = Int32.Parse(Text_control_P2_14.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_14.Text)
        End If
        If semi_auto_flow3 = 14 Then
            table_valve3 = Int32.Parse(Text_control_v3_14.Text)
        End If

        If semi_auto_flow1 = 15 Then
            table_valve1 = Int32.Parse(Text_control_v1_15.Text)
            table_pump1 = Int32.Parse(Text_control_P1_15.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_15.Text)
        End If
        If semi_auto_flow2 = 15 Then
            table_valve2 = Int32.Parse(Text_control_v2_15.Text)
            table_pump2 = Int32.Parse(Text_control_P2_15.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_15.Text)
        End If
        If semi_auto_flow3 = 15 Then
            table_valve3 = Int32.Parse(Text_control_v3_15.Text)
        End If

        If semi_auto_flow1 = 16 Then
            table_valve1 = Int32.Parse(Text_control_v1_16.Text)
            table_pump1 = Int32.Parse(Text_control_P1_16.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_16.Text)
        End If
        If semi_auto_flow2 = 16 Then
            table_valve2 = Int32.Parse(Text_control_v2_16.Text)
            table_pump2 = Int32.Parse(Text_control_P2_16.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_16.Text)
        End If
        If semi_auto_flow3 = 16 Then
            table_valve3 = Int32.Parse(Text_control_v3_16.Text)
        End If

        If semi_auto_flow1 = 17 Then
            table_valve1 = Int32.Parse(Text_control_v1_17.Text)
            table_pump1 = Int32.Parse(Text_control_P1_17.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_17.Text)
        End If
        If semi_auto_flow2 = 17 Then
            table_valve2 = Int32.Parse(Text_control_v2_17.Text)
            table_pump2 = Int32.Parse(Text_control_P2_17.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_17.Text)
        End If
        If semi_auto_flow3 = 17 Then
            table_valve3 = Int32.Parse(Text_control_v3_17.Text)
        End If

        If semi_auto_flow1 = 18 Then
            table_valve1 = Int32.Parse(Text_control_v1_18.Text)
            table_pump1 = Int32.Parse(Text_control_P1_18.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_18.Text)
        End If
        If semi_auto_flow2 = 18 Then
            table_valve2 = Int32.Parse(Text_control_v2_18.Text)
            table_pump2 = Int32.Parse(Text_control_P2_18.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_18.Text)
        End If
        If semi_auto_flow3 = 18 Then
            table_valve3 = Int32.Parse(Text_control_v3_18.Text)
        End If

        If semi_auto_flow1 = 19 Then
            table_valve1 = Int32.Parse(Text_control_v1_19.Text)
            table_pump1 = Int32.Parse(Text_control_P1_19.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_19.Text)
        End If
        If semi_auto_flow2 = 19 Then
            table_valve2 = Int32.Parse(Text_control_v2_19.Text)
            table_pump2 = Int32.Parse(Text_control_P2_19.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_19.Text)
        End If
        If semi_auto_flow3 = 19 Then
            table_valve3 = Int32.Parse(Text_control_v3_19.Text)
        End If

        If semi_auto_flow1 = 20 Then
            table_valve1 = Int32.Parse(Text_control_v1_20.Text)
            table_pump1 = Int32.Parse(Text_control_P1_20.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_20.Text)
        End If
        If semi_auto_flow2 = 20 Then
            table_valve2 = Int32.Parse(Text_control_v2_20.Text)
            table_pump2 = Int32.Parse(Text_control_P2_20.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_20.Text)
        End If
        If semi_auto_flow3 = 20 Then
            table_valve3 = Int32.Parse(Text_control_v3_20.Text)
        End If

        If semi_auto_flow1 = 21 Then
            table_valve1 = Int32.Parse(Text_control_v1_21.Text)
            table_pump1 = Int32.Parse(Text_control_P1_21.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_21.Text)
        End If
        If semi_auto_flow2 = 21 Then
            table_valve2 = Int32.Parse(Text_control_v2_21.Text)
            table_pump2 = Int32.Parse(Text_control_P2_21.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_21.Text)
        End If
        If semi_auto_flow3 = 21 Then
            table_valve3 = Int32.Parse(Text_control_v3_21.Text)
        End If

        If semi_auto_flow1 = 22 Then
            table_valve1 = Int32.Parse(Text_control_v1_22.Text)
            table_pump1 = Int32.Parse(Text_control_P1_22.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_22.Text)
        End If
        If semi_auto_flow2 = 22 Then
            table_valve2 = Int32.Parse(Text_control_v2_22.Text)
            table_pump2 = Int32.Parse(Text_control_P2_22.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_22.Text)
        End If
        If semi_auto_flow3 = 22 Then
            table_valve3 = Int32.Parse(Text_control_v3_22.Text)
        End If

        If semi_auto_flow1 = 23 Then
            table_valve1 = Int32.Parse(Text_control_v1_23.Text)
            table_pump1 = Int32.Parse(Text_control_P1_23.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_23.Text)
        End If
        If semi_auto_flow2 = 23 Then
            table_valve2 = Int32.Parse(Text_control_v2_23.Text)
            table_pump2 = Int32.Parse(Text_control_P2_23.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_23.Text)
        End If
        If semi_auto_flow3 = 23 Then
            table_valve3 = Int32.Parse(Text_control_v3_23.Text)
        End If

        If semi_auto_flow1 = 24 Then
            table_valve1 = Int32.Parse(Text_control_v1_24.Text)
            table_pump1 = Int32.Parse(Text_control_P1_24.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_24.Text)
        End If
        If semi_auto_flow2 = 24 Then
            table_valve2 = Int32.Parse(Text_control_v2_24.Text)
            table_pump2 = Int32.Parse(Text_control_P2_24.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_24.Text)
        End If
        If semi_auto_flow3 = 24 Then
            table_valve3 = Int32.Parse(Text_control_v3_24.Text)
        End If

        If semi_auto_flow1 = 25 Then
            table_valve1 = Int32.Parse(Text_control_v1_25.Text)
            table_pump1 = Int32.Parse(Text_control_P1_25.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_25.Text)
        End If
        If semi_auto_flow2 = 25 Then
            table_valve2 = Int32.Parse(Text_control_v2_25.Text)
            table_pump2 = Int32.Parse(Text_control_P2_25.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_25.Text)
        End If
        If semi_auto_flow3 = 25 Then
            table_valve3 = Int32.Parse(Text_control_v3_25.Text)
        End If

        If semi_auto_flow1 = 26 Then
            table_valve1 = Int32.Parse(Text_control_v1_26.Text)
            table_pump1 = Int32.Parse(Text_control_P1_26.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_26.Text)
        End If
        If semi_auto_flow2 = 26 Then
            table_valve2 = Int32.Parse(Text_control_v2_26.Text)
            table_pump2 = Int32.Parse(Text_control_P2_26.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_26.Text)
        End If
        If semi_auto_flow3 = 26 Then
            table_valve3 = Int32.Parse(Text_control_v3_26.Text)
        End If

        If semi_auto_flow1 = 27 Then
            table_valve1 = Int32.Parse(Text_control_v1_27.Text)
            table_pump1 = Int32.Parse(Text_control_P1_27.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_27.Text)
        End If
        If semi_auto_flow2 = 27 Then
            table_valve2 = Int32.Parse(Text_control_v2_27.Text)
            table_pump2 = Int32.Parse(Text_control_P2_27.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_27.Text)
        End If
        If semi_auto_flow3 = 27 Then
            table_valve3 = Int32.Parse(Text_control_v3_27.Text)
        End If

        If semi_auto_flow1 = 28 Then
            table_valve1 = Int32.Parse(Text_control_v1_28.Text)
            table_pump1 = Int32.Parse(Text_control_P1_28.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_28.Text)
        End If
        If semi_auto_flow2 = 28 Then
            table_valve2 = Int32.Parse(Text_control_v2_28.Text)
            table_pump2 = Int32.Parse(Text_control_P2_28.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_28.Text)
        End If
        If semi_auto_flow3 = 28 Then
            table_valve3 = Int32.Parse(Text_control_v3_28.Text)
        End If

        If semi_auto_flow1 = 29 Then
            table_valve1 = Int32.Parse(Text_control_v1_29.Text)
            table_pump1 = Int32.Parse(Text_control_P1_29.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_29.Text)
        End If
        If semi_auto_flow2 = 29 Then
            table_valve2 = Int32.Parse(Text_control_v2_29.Text)
            table_pump2 = Int32.Parse(Text_control_P2_29.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_29.Text)
        End If
        If semi_auto_flow3 = 29 Then
            table_valve3 = Int32.Parse(Text_control_v3_29.Text)
        End If

        ' Row 30 is the highest row any channel can select. No block exists for a larger index.
        If semi_auto_flow1 = 30 Then
            table_valve1 = Int32.Parse(Text_control_v1_30.Text)
            table_pump1 = Int32.Parse(Text_control_P1_30.Text)
            table_bypass1 = Int32.Parse(Text_control_B1_30.Text)
        End If
        If semi_auto_flow2 = 30 Then
            table_valve2 = Int32.Parse(Text_control_v2_30.Text)
            table_pump2 = Int32.Parse(Text_control_P2_30.Text)
            table_bypass2 = Int32.Parse(Text_control_B2_30.Text)
        End If
        ' Channel 3 has only a valve row, so table_pump and table_bypass values for a third
        ' channel are never set here.
        If semi_auto_flow3 = 30 Then
            table_valve3 = Int32.Parse(Text_control_v3_30.Text)
        End If

        '-----SETPOINT PUMP TRACKBAR------

        TrackBarV1.Value = table_valve1

        ' The trackbar assignment above throws ArgumentOutOfRangeException if table_valve1 lies
        ' outside the trackbar's Minimum to Maximum range. The gauge copies the trackbar's value
        ' rather than the table field, so it shows only a value the trackbar accepted.
        BunifuGaugeV1.Value = TrackBarV1.Value

        ' The trackbar and gauge update even when the port is closed. Only the serial command
        ' depends on the port being open, and no command is queued for later.
        If SerialPort1.IsOpen = True Then
            If TrackBarV1.Value < 10 Then

                ' Values below 10 get a leading zero so the number is at least two digits. For
                ' example, 7 is sent as "&V107" followed by CR LF, and 45 as "&V145". A value of
                ' 100 or more yields three digits, such as "&V1100".
                SerialPort1.Write("&V10" & TrackBarV1.Value & vbCrLf)
            Else

                SerialPort1.Write("&V1" & TrackBarV1.Value & vbCrLf)
            End If
        End If

        ' Valve 2 uses the same range check, gauge copy and zero padding with the "&V2" prefix.
        ' For example, 3 is sent as "&V203".
        TrackBarV2.Value = table_valve2

        BunifuGaugeV2.Value = TrackBarV2.Value

        If SerialPort1.IsOpen = True Then
            If TrackBarV2.Value < 10 Then
                SerialPort1.Write("&V20" & TrackBarV2.Value & vbCrLf)
            Else

                SerialPort1.Write("&V2" & TrackBarV2.Value & vbCrLf)
            End If
        End If

        ' Valve 3 takes its value from the single setpoint row that channel 3 reads. Its command
        ' uses the "&V3" prefix.
        TrackBarV3.Value = table_valve3

        BunifuGaugeV3.Value = TrackBarV3.Value

        If SerialPort1.IsOpen = True Then
            If TrackBarV3.Value < 10 Then
                SerialPort1.Write("&V30" & TrackBarV3.Value & vbCrLf)
            Else

                SerialPort1.Write("&V3" & TrackBarV3.Value & vbCrLf)
            End If
        End If

        ' Pump setpoints go out with "&P1" and "&P2" prefixes and the same padding. Only two pumps
        ' exist, because channel 3 carries no pump value.
        TrackBarP1.Value = table_pump1

        '---PUMP GAUGE-----
        BunifuGaugeP1.Value = TrackBarP1.Value

        If SerialPort1.IsOpen = True Then
            If TrackBarP1.Value < 10 Then
                SerialPort1.Write("&P10" & TrackBarP1.Value & vbCrLf)
            Else

                SerialPort1.Write("&P1" & TrackBarP1.Value & vbCrLf)
            End If
        End If
        ' Pump 2 repeats pump 1's steps. Commands therefore go out in the order V1, V2, V3, P1,
        ' P2, then the two bypass channels.
        TrackBarP2.Value = table_pump2

        '---PUMP GAUGE-----
        BunifuGaugeP2.Value = TrackBarP2.Value

        If SerialPort1.IsOpen = True Then
            If TrackBarP2.Value < 10 Then
                SerialPort1.Write("&P20" & TrackBarP2.Value & vbCrLf)
            Else

                SerialPort1.Write("&P2" & TrackBarP2.Value & vbCrLf)
            End If
        End If

        ' In VB, "/" gives a Double, and the implicit conversion to the Integer trackbar value
        ' rounds halves to even. So 44 gives 22, 45 gives 22.5 and then 22, and 47 gives 23.5 and
        ' then 24. The halved value must still fall within the trackbar's range.
        TrackBar_bypass1.Value = table_bypass1 / 2

        ' The gauge shows the trackbar value doubled, so an odd table value appears as an even
        ' one. For example, 45 shows as 44 and 47 shows as 48.
        BunifuGauge_bypass1.Value = TrackBar_bypass1.Value * 2

        If SerialPort1.IsOpen = True Then
            ' The command carries the halved trackbar value, not the table value. For example, a
            ' table value of 44 sends "&V422", and 18 gives 9, which sends "&V409".
            If TrackBar_bypass1.Value < 10 Then
                SerialPort1.Write("&V40" & TrackBar_bypass1.Value & vbCrLf)
            Else

                SerialPort1.Write("&V4" & TrackBar_bypass1.Value & vbCrLf)
            End If
        End If

        ' Bypass 2 follows bypass 1's halving, rounding, doubling for the gauge and "&V5" prefix.
        TrackBar_bypass2.Value = table_bypass2 / 2

        BunifuGauge_bypass2.Value = TrackBar_bypass2.Value * 2

        If SerialPort1.IsOpen = True Then
            If TrackBar_bypass2.Value < 10 Then
                SerialPort1.Write("&V50" & TrackBar_bypass2.Value & vbCrLf)
            Else

                SerialPort1.Write("&V5" & TrackBar_bypass2.Value & vbCrLf)
            End If
        End If

        ' Enabling comes after every output, so any throw above leaves this timer off. Commands
        ' written before that throw have already gone out.
        Timer_semi_auto.Enabled = True
    End Sub

    ''' <summary>
    ''' Does the same as Button_stop_auto_Click. Either stop button ends whichever mode is running.
    ''' </summary>
    Private Sub Button_stop_semi_auto_Click(sender As Object, e As EventArgs) Handles Button_stop_semi_auto.Click
        Label_MODE.Text = "MANUAL"

        ' Disabling an already stopped timer has no effect, so both timers can be switched off
        ' without checking which one runs. No serial command is sent, and the trackbars keep their
        ' last values.
        Timer_semi_auto.Enabled = False

        Timer_auto.Enabled = False
    End Sub

    ''' <summary>
    ''' Unlike semi-auto start, this handler reads no setpoint rows and writes nothing to the
    ''' trackbars, gauges or serial port.
    ''' </summary>
    Private Sub Button_start_auto_Click(sender As Object, e As EventArgs) Handles Button_start_auto.Click
        '----AUTO----
        Label_MODE.Text = "AUTO"
        ' A delay that is not a number throws here, before the interval or the timer is touched.
        auto_delay = Int32.Parse(TextBox_auto_delay.Text)

        ' A delay below 1 makes the Interval setter throw, leaving the timer's previous state
        ' unchanged.
        Timer_auto.Interval = auto_delay

        ' The timer is enabled before the flow boxes are parsed. A bad flow box therefore throws
        ' with the timer already running and only the earlier auto_flow fields updated.
        ' Timer_semi_auto is not disabled here, so starting auto after semi-auto leaves both
        ' enabled until a stop button is pressed.
        Timer_auto.Enabled = True

        ' The three indices are only stored here, with no row lookup on this path.
        auto_flow1 = Int32.Parse(TextBox_auto_flow1.Text)
        auto_flow2 = Int32.Parse(TextBox_auto_flow2.Text)
        auto_flow3 = Int32.Parse(TextBox_auto_flow3.Text)

    End Sub

    ''' <summary>
    ''' Same steps as the semi-auto stop. The label returns to MANUAL whichever mode was active.
    ''' </summary>
    Private Sub Button_stop_auto_Click(sender As Object, e As EventArgs) Handles Button_stop_auto.Click
        Label_MODE.Text = "MANUAL"
        ' Both timers are disabled here too, so this button also stops a semi-auto run.
        Timer_semi_auto.Enabled = False

        Timer_auto.Enabled = False
    End Sub

    ''' <summary>
    ''' Each tick reads the delay box again, so an edited delay takes effect from the next interval.
    ''' While the box holds no whole number of at least 1, as while it is retyped, the timer keeps
    ''' its interval.
    ''' </summary>
    Private Sub Timer_auto_Tick(sender As Object, e As EventArgs) Handles Timer_auto.Tick

        ' Int32.TryParse sets auto_delay to 0 when the text does not parse, so after text like
        ' "12a" the field holds 0, even though the interval stays unchanged. Text "0" parses but
        ' fails the lower bound, and "250" passes through to the next line.
        If Not Int32.TryParse(TextBox_auto_delay.Text, auto_delay) OrElse auto_delay < 1 Then Return

        ' This line is only reached with a delay of at least 1, so the Interval setter cannot
        ' reject it.
        Timer_auto.Interval = auto_delay

    End Sub
End Class
