' Runs a bank of valves, pumps and bypasses over SerialPort1 from three sources: sliders moved by
' hand, ++ and off buttons, and a timer that steps through a grid of text boxes. Every level goes
' out as one line: "&", a channel code, the level padded to two digits, then CR LF. The slider's
' matching gauge is updated at the same time. On each tick the timer reads three row indices,
' copies the chosen grid cells into the shared table_* fields, and pushes those fields to the
' sliders, gauges and port. The flow boxes drive progress bars capped at 50, and disconnecting
' closes the port. While the port is closed, every handler still moves sliders and gauges but
' writes nothing.
Imports System.IO.Ports

Imports Bunifu.Framework

Imports System.Drawing.Drawing2D
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Each tick is one step with three phases: read the pace and the three row indices, load the
    ''' selected rows into the table_* fields, then send all seven levels in a fixed order (V1, V2,
    ''' V3, P1, P2, bypass 1, bypass 2). The table_* fields are class members that keep their values
    ''' between ticks, so a level whose row is not loaded on a tick is sent again with its previous
    ''' value.
    ''' </summary>
    Private Sub Timer_semi_auto_Tick(sender As Object, e As EventArgs) Handles Timer_semi_auto.Tick
        ' The delay is reread on every tick, so editing the box changes the pace from the next
        ' step on without restarting the run. While the delay box holds no whole number of at least
        ' 1, or a flow box no whole number, as while one is retyped, the tick ends before any row is
        ' loaded or sent.
        If Not Integer.TryParse(TextBox_semi_delay.Text, semi_auto_delay) OrElse semi_auto_delay < 1 Then Return
        ' Interval is in milliseconds, so a delay box holding 500 spaces the steps about half a
        ' second apart.
        Timer_semi_auto.Interval = semi_auto_delay
        ' Flow 1 picks the row for valve 1, pump 1 and bypass 1, and flow 2 picks the row for
        ' valve 2, pump 2 and bypass 2. Flow 3 picks the row for valve 3 only. TryParse accepts
        ' any whole number here, including ones outside the grid's row range.
        If Not Integer.TryParse(TextBox_semi_flow1.Text, semi_auto_flow1) Then Return
        If Not Integer.TryParse(TextBox_semi_flow2.Text, semi_auto_flow2) Then Return
        If Not Integer.TryParse(TextBox_semi_flow3.Text, semi_auto_flow3) Then Return


        ' Rows run from 00 to 30, and each index is compared with every row number in turn. An
        ' index can equal only one number, so at most one row per flow is read on a tick. An index
        ' such as 31 or -1 matches no block, so the fields keep last tick's values and those
        ' values are sent again.
        If semi_auto_flow1 = 0 Then
            ' Unlike the TryParse guards above, Integer.Parse raises FormatException on an empty
            ' or non-numeric cell. Every cell of a selected row must therefore hold a whole number
            ' while the timer runs. Cells of rows not selected are never read.
            table_valve1 = Integer.Parse(Text_control_v1_00.Text)
            table_pump1 = Integer.Parse(Text_control_P1_00.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_00.Text)
        End If
        If semi_auto_flow2 = 0 Then
            table_valve2 = Integer.Parse(Text_control_v2_00.Text)
            table_pump2 = Integer.Parse(Text_control_P2_00.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_00.Text)

        End If
        ' Flow 3 reads only the valve cell of its row, because no pump or bypass field is tied to
        ' the third index.
        If semi_auto_flow3 = 0 Then
            table_valve3 = Integer.Parse(Text_control_v3_00.Text)

        End If

        ' The blocks for the three flows are interleaved row by row, but the indices are
        ' independent. For example, flow1 = 1 with flow2 = 0 loads group 1 from the *_01 cells and
        ' group 2 from the *_00 cells in the same tick.
        If semi_auto_flow1 = 1 Then
            table_valve1 = Integer.Parse(Text_control_v1_01.Text)
            table_pump1 = Integer.Parse(Text_control_P1_01.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_01.Text)
        End If
        If semi_auto_flow2 = 1 Then
            table_valve2 = Integer.Parse(Text_control_v2_01.Text)
            table_pump2 = Integer.Parse(Text_control_P2_01.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_01.Text)

        End If
        If semi_auto_flow3 = 1 Then

            table_valve3 = Integer.Parse(Text_control_v3_01.Text)

        End If

        If semi_auto_flow1 = 2 Then
            table_valve1 = Integer.Parse(Text_control_v1_02.Text)
            table_pump1 = Integer.Parse(Text_control_P1_02.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_02.Text)
        End If
        If semi_auto_flow2 = 2 Then
            table_valve2 = Integer.Parse(Text_control_v2_02.Text)
            table_pump2 = Integer.Parse(Text_control_P2_02.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_02.Text)

        End If
        If semi_auto_flow3 = 2 Then
            table_valve3 = Integer.Parse(Text_control_v3_02.Text)

        End If

        If semi_auto_flow1 = 3 Then
            table_valve1 = Integer.Parse(Text_control_v1_03.Text)
            table_pump1 = Integer.Parse(Text_control_P1_03.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_03.Text)
        End If
        If semi_auto_flow2 = 3 Then
            table_valve2 = Integer.Parse(Text_control_v2_03.Text)
            table_pump2 = Integer.Parse(Text_control_P2_03.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_03.Text)
        End If
        If semi_auto_flow3 = 3 Then

            table_valve3 = Integer.Parse(Text_control_v3_03.Text)

        End If

        If semi_auto_flow1 = 4 Then
            table_valve1 = Integer.Parse(Text_control_v1_04.Text)
            table_pump1 = Integer.Parse(Text_control_P1_04.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_04.Text)
        End If
        If semi_auto_flow2 = 4 Then
            table_valve2 = Integer.Parse(Text_control_v2_04.Text)
            table_pump2 = Integer.Parse(Text_control_P2_04.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_04.Text)

        End If
        If semi_auto_flow3 = 4 Then

            table_valve3 = Integer.Parse(Text_control_v3_04.Text)

        End If

        If semi_auto_flow1 = 5 Then
            table_valve1 = Integer.Parse(Text_control_v1_05.Text)
            table_pump1 = Integer.Parse(Text_control_P1_05.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_05.Text)


        End If
        If semi_auto_flow2 = 5 Then
            table_valve2 = Integer.Parse(Text_control_v2_05.Text)
            table_pump2 = Integer.Parse(Text_control_P2_05.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_05.Text)

        End If
        If semi_auto_flow3 = 5 Then
            table_valve3 = Integer.Parse(Text_control_v3_05.Text)


        End If

        If semi_auto_flow1 = 6 Then
            table_valve1 = Integer.Parse(Text_control_v1_06.Text)
            table_pump1 = Integer.Parse(Text_control_P1_06.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_06.Text)


        End If
        If semi_auto_flow2 = 6 Then
            table_valve2 = Integer.Parse(Text_control_v2_06.Text)
            table_pump2 = Integer.Parse(Text_control_P2_06.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_06.Text)

        End If
        If semi_auto_flow3 = 6 Then

            table_valve3 = Integer.Parse(Text_control_v3_06.Text)


        End If
        ' With flow1 = 7, valve 1, pump 1 and bypass 1 come from Text_control_v1_07, P1_07 and
        ' B1_07.
        If semi_auto_flow1 = 7 Then
            table_valve1 = Integer.Parse(Text_control_v1_07.Text)
            table_pump1 = Integer.Parse(Text_control_P1_07.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_07.Text)

        End If
        If semi_auto_flow2 = 7 Then
            table_valve2 = Integer.Parse(Text_control_v2_07.Text)
            table_pump2 = Integer.Parse(Text_control_P2_07.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_07.Text)

        End If
        If semi_auto_flow3 = 7 Then
            table_valve3 = Integer.Parse(Text_control_v3_07.Text)

        End If
        If semi_auto_flow1 = 8 Then
            table_valve1 = Integer.Parse(Text_control_v1_08.Text)
            table_pump1 = Integer.Parse(Text_control_P1_08.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_08.Text)


        End If
        If semi_auto_flow2 = 8 Then
            table_valve2 = Integer.Parse(Text_control_v2_08.Text)
            table_pump2 = Integer.Parse(Text_control_P2_08.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_08.Text)


        End If
        If semi_auto_flow3 = 8 Then
            table_valve3 = Integer.Parse(Text_control_v3_08.Text)


        End If
        If semi_auto_flow1 = 9 Then
            table_valve1 = Integer.Parse(Text_control_v1_09.Text)
            table_pump1 = Integer.Parse(Text_control_P1_09.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_09.Text)


        End If
        If semi_auto_flow2 = 9 Then
            table_valve2 = Integer.Parse(Text_control_v2_09.Text)
            table_pump2 = Integer.Parse(Text_control_P2_09.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_09.Text)

        End If
        If semi_auto_flow3 = 9 Then

            table_valve3 = Integer.Parse(Text_control_v3_09.Text)

        End If
        If semi_auto_flow1 = 10 Then
            table_valve1 = Integer.Parse(Text_control_v1_10.Text)
            table_pump1 = Integer.Parse(Text_control_P1_10.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_10.Text)
        End If
        If semi_auto_flow2 = 10 Then
            table_valve2 = Integer.Parse(Text_control_v2_10.Text)
            table_pump2 = Integer.Parse(Text_control_P2_10.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_10.Text)

        End If
        If semi_auto_flow3 = 10 Then
            table_valve3 = Integer.Parse(Text_control_v3_10.Text)

        End If
        If semi_auto_flow1 = 11 Then
            table_valve1 = Integer.Parse(Text_control_v1_11.Text)

            table_pump1 = Integer.Parse(Text_control_P1_11.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_11.Text)


        End If
        If semi_auto_flow2 = 11 Then
            table_valve2 = Integer.Parse(Text_control_v2_11.Text)
            table_pump2 = Integer.Parse(Text_control_P2_11.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_11.Text)

        End If
        If semi_auto_flow3 = 11 Then
            table_valve3 = Integer.Parse(Text_control_v3_11.Text)


        End If
        If semi_auto_flow1 = 12 Then
            table_valve1 = Integer.Parse(Text_control_v1_12.Text)

            table_pump1 = Integer.Parse(Text_control_P1_12.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_12.Text)


        End If
        If semi_auto_flow2 = 12 Then
            table_valve2 = Integer.Parse(Text_control_v2_12.Text)
            table_pump2 = Integer.Parse(Text_control_P2_12.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_12.Text)

        End If
        If semi_auto_flow3 = 12 Then
            table_valve3 = Integer.Parse(Text_control_v3_12.Text)


        End If
        If semi_auto_flow1 = 13 Then
            table_valve1 = Integer.Parse(Text_control_v1_13.Text)

            table_pump1 = Integer.Parse(Text_control_P1_13.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_13.Text)


        End If
        If semi_auto_flow2 = 13 Then
            table_valve2 = Integer.Parse(Text_control_v2_13.Text)
            table_pump2 = Integer.Parse(Text_control_P2_13.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_13.Text)

        End If
        If semi_auto_flow3 = 13 Then
            table_valve3 = Integer.Parse(Text_control_v3_13.Text)


        End If
        If semi_auto_flow1 = 14 Then
            table_valve1 = Integer.Parse(Text_control_v1_14.Text)

            table_pump1 = Integer.Parse(Text_control_P1_14.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_14.Text)


        End If
        If semi_auto_flow2 = 14 Then
            table_valve2 = Integer.Parse(Text_control_v2_14.Text)
            table_pump2 = Integer.Parse(Text_control_P2_14.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_14.Text)


        End If
        If semi_auto_flow3 = 14 Then
            table_valve3 = Integer.Parse(Text_control_v3_14.Text)

        End If
        If semi_auto_flow1 = 15 Then
            table_valve1 = Integer.Parse(Text_control_v1_15.Text)

            table_pump1 = Integer.Parse(Text_control_P1_15.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_15.Text)


        End If
        If semi_auto_flow2 = 15 Then
            table_valve2 = Integer.Parse(Text_control_v2_15.Text)
            table_pump2 = Integer.Parse(Text_control_P2_15.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_15.Text)

        End If
        If semi_auto_flow3 = 15 Then

            table_valve3 = Integer.Parse(Text_control_v3_15.Text)


        End If
        ' Cells are reread on every tick, so editing a *_16 cell while flow2 = 16 changes group 2
        ' on the next tick without restarting the timer.
        If semi_auto_flow1 = 16 Then
            table_valve1 = Integer.Parse(Text_control_v1_16.Text)

            table_pump1 = Integer.Parse(Text_control_P1_16.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_16.Text)


        End If
        If semi_auto_flow2 = 16 Then
            table_valve2 = Integer.Parse(Text_control_v2_16.Text)
            table_pump2 = Integer.Parse(Text_control_P2_16.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_16.Text)


        End If
        If semi_auto_flow3 = 16 Then

            table_valve3 = Integer.Parse(Text_control_v3_16.Text)

        End If
        If semi_auto_flow1 = 17 Then
            table_valve1 = Integer.Parse(Text_control_v1_17.Text)

            table_pump1 = Integer.Parse(Text_control_P1_17.Text)

            table_bypass1 = Integer.Parse(Text_control_B1_17.Text)

        End If
        If semi_auto_flow2 = 17 Then
            table_valve2 = Integer.Parse(Text_control_v2_17.Text)
            table_pump2 = Integer.Parse(Text_control_P2_17.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_17.Text)


        End If
        If semi_auto_flow3 = 17 Then
            table_valve3 = Integer.Parse(Text_control_v3_17.Text)


        End If
        If semi_auto_flow1 = 18 Then
            table_valve1 = Integer.Parse(Text_control_v1_18.Text)

            table_pump1 = Integer.Parse(Text_control_P1_18.Text)

            table_bypass1 = Integer.Parse(Text_control_B1_18.Text)


        End If
        If semi_auto_flow2 = 18 Then
            table_valve2 = Integer.Parse(Text_control_v2_18.Text)
            table_pump2 = Integer.Parse(Text_control_P2_18.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_18.Text)


        End If
        If semi_auto_flow3 = 18 Then

            table_valve3 = Integer.Parse(Text_control_v3_18.Text)

        End If
        If semi_auto_flow1 = 19 Then
            table_valve1 = Integer.Parse(Text_control_v1_19.Text)

            table_pump1 = Integer.Parse(Text_control_P1_19.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_19.Text)

        End If
        If semi_auto_flow2 = 19 Then
            table_valve2 = Integer.Parse(Text_control_v2_19.Text)
            table_pump2 = Integer.Parse(Text_control_P2_19.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_19.Text)

        End If
        If semi_auto_flow3 = 19 Then
            table_valve3 = Integer.Parse(Text_control_v3_19.Text)

        End If

        If semi_auto_flow1 = 20 Then
            table_valve1 = Integer.Parse(Text_control_v1_20.Text)

            table_pump1 = Integer.Parse(Text_control_P1_20.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_20.Text)

        End If
        If semi_auto_flow2 = 20 Then
            table_valve2 = Integer.Parse(Text_control_v2_20.Text)
            table_pump2 = Integer.Parse(Text_control_P2_20.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_20.Text)

        End If
        If semi_auto_flow3 = 20 Then

            table_valve3 = Integer.Parse(Text_control_v3_20.Text)

        End If
        If semi_auto_flow1 = 21 Then
            table_valve1 = Integer.Parse(Text_control_v1_21.Text)

            table_pump1 = Integer.Parse(Text_control_P1_21.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_21.Text)


        End If
        If semi_auto_flow2 = 21 Then
            table_valve2 = Integer.Parse(Text_control_v2_21.Text)
            table_pump2 = Integer.Parse(Text_control_P2_21.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_21.Text)


        End If
        If semi_auto_flow3 = 21 Then

            table_valve3 = Integer.Parse(Text_control_v3_21.Text)

        End If

        If semi_auto_flow1 = 22 Then
            table_valve1 = Integer.Parse(Text_control_v1_22.Text)

            table_pump1 = Integer.Parse(Text_control_P1_22.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_22.Text)


        End If

        If semi_auto_flow2 = 22 Then
            table_valve2 = Integer.Parse(Text_control_v2_22.Text)
            table_pump2 = Integer.Parse(Text_control_P2_22.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_22.Text)

        End If

        If semi_auto_flow3 = 22 Then
            table_valve3 = Integer.Parse(Text_control_v3_22.Text)

        End If

        If semi_auto_flow1 = 23 Then
            table_valve1 = Integer.Parse(Text_control_v1_23.Text)

            table_pump1 = Integer.Parse(Text_control_P1_23.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_23.Text)

        End If

        If semi_auto_flow2 = 23 Then
            table_valve2 = Integer.Parse(Text_control_v2_23.Text)
            table_pump2 = Integer.Parse(Text_control_P2_23.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_23.Text)

        End If

        If semi_auto_flow3 = 23 Then

            table_valve3 = Integer.Parse(Text_control_v3_23.Text)

        End If

        If semi_auto_flow1 = 24 Then
            table_valve1 = Integer.Parse(Text_control_v1_24.Text)

            table_pump1 = Integer.Parse(Text_control_P1_24.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_24.Text)

        End If

        If semi_auto_flow2 = 24 Then
            table_valve2 = Integer.Parse(Text_control_v2_24.Text)
            table_pump2 = Integer.Parse(Text_control_P2_24.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_24.Text)

        End If

        If semi_auto_flow3 = 24 Then
            table_valve3 = Integer.Parse(Text_control_v3_24.Text)


        End If

        If semi_auto_flow1 = 25 Then
            table_valve1 = Integer.Parse(Text_control_v1_25.Text)

            table_pump1 = Integer.Parse(Text_control_P1_25.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_25.Text)


        End If
        If semi_auto_flow2 = 25 Then
            table_valve2 = Integer.Parse(Text_control_v2_25.Text)
            table_pump2 = Integer.Parse(Text_control_P2_25.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_25.Text)


        End If
        If semi_auto_flow3 = 25 Then

            table_valve3 = Integer.Parse(Text_control_v3_25.Text)

        End If
        If semi_auto_flow1 = 26 Then
            table_valve1 = Integer.Parse(Text_control_v1_26.Text)

            table_pump1 = Integer.Parse(Text_control_P1_26.Text)

            table_bypass1 = Integer.Parse(Text_control_B1_26.Text)

        End If
        If semi_auto_flow2 = 26 Then
            table_valve2 = Integer.Parse(Text_control_v2_26.Text)
            table_pump2 = Integer.Parse(Text_control_P2_26.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_26.Text)

        End If
        If semi_auto_flow3 = 26 Then

            table_valve3 = Integer.Parse(Text_control_v3_26.Text)

        End If
        If semi_auto_flow1 = 27 Then
            table_valve1 = Integer.Parse(Text_control_v1_27.Text)

            table_pump1 = Integer.Parse(Text_control_P1_27.Text)

            table_bypass1 = Integer.Parse(Text_control_B1_27.Text)

        End If
        If semi_auto_flow2 = 27 Then
            table_valve2 = Integer.Parse(Text_control_v2_27.Text)
            table_pump2 = Integer.Parse(Text_control_P2_27.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_27.Text)

        End If
        If semi_auto_flow3 = 27 Then
            table_valve3 = Integer.Parse(Text_control_v3_27.Text)

        End If


        If semi_auto_flow1 = 28 Then
            table_valve1 = Integer.Parse(Text_control_v1_28.Text)

            table_pump1 = Integer.Parse(Text_control_P1_28.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_28.Text)


        End If
        If semi_auto_flow2 = 28 Then
            table_valve2 = Integer.Parse(Text_control_v2_28.Text)
            table_pump2 = Integer.Parse(Text_control_P2_28.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_28.Text)


        End If
        If semi_auto_flow3 = 28 Then

            table_valve3 = Integer.Parse(Text_control_v3_28.Text)


        End If

        If semi_auto_flow1 = 29 Then
            table_valve1 = Integer.Parse(Text_control_v1_29.Text)

            table_pump1 = Integer.Parse(Text_control_P1_29.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_29.Text)

        End If
        If semi_auto_flow2 = 29 Then
            table_valve2 = Integer.Parse(Text_control_v2_29.Text)
            table_pump2 = Integer.Parse(Text_control_P2_29.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_29.Text)

        End If
        If semi_auto_flow3 = 29 Then

            table_valve3 = Integer.Parse(Text_control_v3_29.Text)

        End If

        ' Row 30 is the last row checked, so any higher index falls through every block.
        If semi_auto_flow1 = 30 Then
            table_valve1 = Integer.Parse(Text_control_v1_30.Text)

            table_pump1 = Integer.Parse(Text_control_P1_30.Text)
            table_bypass1 = Integer.Parse(Text_control_B1_30.Text)

        End If

        If semi_auto_flow2 = 30 Then
            table_valve2 = Integer.Parse(Text_control_v2_30.Text)
            table_pump2 = Integer.Parse(Text_control_P2_30.Text)
            table_bypass2 = Integer.Parse(Text_control_B2_30.Text)

        End If

        If semi_auto_flow3 = 30 Then

            table_valve3 = Integer.Parse(Text_control_v3_30.Text)

        End If

        ' From here on, every level is sent on every tick, whether or not its row changed.
        ' TrackBar.Value rejects a number outside the slider's Minimum..Maximum with
        ' ArgumentOutOfRangeException, so each table value must fit its slider's range.
        TrackBarV1.Value = table_valve1
        ' The gauge is copied from the slider rather than from the table field, so it shows the
        ' value the slider accepted.
        BunifuGaugeV1.Value = TrackBarV1.Value

        ' A level below 10 gets a leading zero so the value keeps two digits. Valve 1 at 7 goes
        ' out as "&V107", and at 42 as "&V142".
        If SerialPort1.IsOpen Then
            If (TrackBarV1.Value < 10) Then
                SerialPort1.Write("&V10" & TrackBarV1.Value & vbCrLf)
            Else

                SerialPort1.Write("&V1" & TrackBarV1.Value & vbCrLf)
            End If
        End If


        ' Valve 2 uses channel V2 with the same padding, so 9 goes out as "&V209".
        TrackBarV2.Value = table_valve2
        BunifuGaugeV2.Value = TrackBarV2.Value
        If SerialPort1.IsOpen Then
            If (TrackBarV2.Value < 10) Then
                SerialPort1.Write("&V20" & TrackBarV2.Value & vbCrLf)

            Else
                SerialPort1.Write("&V2" & TrackBarV2.Value & vbCrLf)
            End If
        End If

        ' Valve 3 takes its level from flow 3's row, for example 15 as "&V315".
        TrackBarV3.Value = table_valve3
        BunifuGaugeV3.Value = TrackBarV3.Value
        If SerialPort1.IsOpen Then
            If (TrackBarV3.Value < 10) Then
                SerialPort1.Write("&V30" & TrackBarV3.Value & vbCrLf)
            Else
                SerialPort1.Write("&V3" & TrackBarV3.Value & vbCrLf)
            End If
        End If

        ' Pumps use the P prefix, so pump 1 at level 5 goes out as "&P105".
        TrackBarP1.Value = table_pump1
        BunifuGaugeP1.Value = TrackBarP1.Value
        If SerialPort1.IsOpen Then
            If (TrackBarP1.Value < 10) Then
                SerialPort1.Write("&P10" & TrackBarP1.Value & vbCrLf)
            Else
                SerialPort1.Write("&P1" & TrackBarP1.Value & vbCrLf)
            End If
        End If

        ' Pump 2 follows flow 2's row, so a level of 12 goes out as "&P212".
        TrackBarP2.Value = table_pump2
        BunifuGaugeP2.Value = TrackBarP2.Value
        If SerialPort1.IsOpen Then
            If (TrackBarP2.Value < 10) Then
                SerialPort1.Write("&P20" & TrackBarP2.Value & vbCrLf)
            Else
                SerialPort1.Write("&P2" & TrackBarP2.Value & vbCrLf)
            End If
        End If

        ' The table holds each bypass at twice the slider's scale: the value is halved for the
        ' slider and the port, and the gauge shows the slider doubled back. Storing the half
        ' rounds halves to even, so table 30 gives slider 15, command "&V415" and gauge 30, while
        ' 5 gives slider 2 and gauge 4, and 7 gives slider 4 and gauge 8. An odd table value is
        ' therefore never shown or sent as entered.
        TrackBar_bypass1.Value = table_bypass1 / 2
        BunifuGauge_bypass1.Value = TrackBar_bypass1.Value * 2
        If SerialPort1.IsOpen Then
            If (TrackBar_bypass1.Value < 10) Then
                ' Bypass 1 is addressed as channel V4, and the padding test uses the halved slider
                ' value. Table 18 therefore gives slider 9 and the command "&V409".
                SerialPort1.Write("&V40" & TrackBar_bypass1.Value & vbCrLf)
            Else
                SerialPort1.Write("&V4" & TrackBar_bypass1.Value & vbCrLf)
            End If
        End If

        ' Bypass 2 is halved the same way and addressed as channel V5. Table 24 gives slider 12,
        ' gauge 24 and the command "&V512".
        TrackBar_bypass2.Value = table_bypass2 / 2
        BunifuGauge_bypass2.Value = TrackBar_bypass2.Value * 2

        If SerialPort1.IsOpen Then
            If (TrackBar_bypass2.Value < 10) Then
                SerialPort1.Write("&V50" & TrackBar_bypass2.Value & vbCrLf)
            Else
                SerialPort1.Write("&V5" & TrackBar_bypass2.Value & vbCrLf)
            End If
        End If


    End Sub


    ''' <summary>
    ''' Each click raises pump 2 by one while it is below 99, so the buttons never take it past 99
    ''' and the value sent stays two digits. At 99 a click does nothing and sends nothing. Otherwise
    ''' 41 becomes 42 and goes out as "&amp;P242" through TrackBarP2_Scroll.
    ''' </summary>
    Private Sub Button_pump2_inc_Click(sender As Object, e As EventArgs) Handles Button_pump2_inc.Click
        If TrackBarP2.Value < 99 Then
            TrackBarP2.Value = TrackBarP2.Value + 1
            TrackBarP2_Scroll(TrackBarP2, EventArgs.Empty)
        End If

    End Sub

    ''' <summary>
    ''' This is the same step on pump 1. A level of 9 becomes 10 and is sent as "&amp;P110", no
    ''' longer padded.
    ''' </summary>
    Private Sub Button_pump1_inc_Click(sender As Object, e As EventArgs) Handles Button_pump1_inc.Click
        If TrackBarP1.Value < 99 Then
            TrackBarP1.Value = TrackBarP1.Value + 1
            TrackBarP1_Scroll(TrackBarP1, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' This is the same step on valve 3, so 0 becomes 1 and is sent as "&amp;V301".
    ''' </summary>
    Private Sub Button_valve3_inc_Click(sender As Object, e As EventArgs) Handles Button_valve3_inc.Click
        If TrackBarV3.Value < 99 Then
            TrackBarV3.Value = TrackBarV3.Value + 1
            TrackBarV3_Scroll(TrackBarV3, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' This is the same step on valve 2. The Scroll handler reads the slider back, so the gauge and
    ''' the command both carry the raised value.
    ''' </summary>
    Private Sub Button_valve2_inc_Click(sender As Object, e As EventArgs) Handles Button_valve2_inc.Click
        If TrackBarV2.Value < 99 Then
            TrackBarV2.Value = TrackBarV2.Value + 1
            TrackBarV2_Scroll(TrackBarV2, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' This is the same step on valve 1; TrackBarV1_Scroll sends the new level on channel V1.
    ''' </summary>
    Private Sub Button_valve1_inc_Click(sender As Object, e As EventArgs) Handles Button_valve1_inc.Click
        If TrackBarV1.Value < 99 Then
            TrackBarV1.Value = TrackBarV1.Value + 1
            TrackBarV1_Scroll(TrackBarV1, EventArgs.Empty)
        End If
    End Sub

    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs) Handles Panel3.Paint

    End Sub

    ''' <summary>
    ''' Turns pump 2 off: the slider and gauge go to 0 even while the port is closed. When the port
    ''' is open, 0 takes the padded branch and the command is "&amp;P200".
    ''' </summary>
    Private Sub Buttonoff2_Click(sender As Object, e As EventArgs) Handles Buttonoff2.Click
        TrackBarP2.Value = 0
        BunifuGaugeP2.Value = 0
        If SerialPort1.IsOpen Then
            If (TrackBarP2.Value < 10) Then
                SerialPort1.Write("&P20" & TrackBarP2.Value & vbCrLf)
            Else
                SerialPort1.Write("&P2" & TrackBarP2.Value & vbCrLf)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns pump 1 off the same way and sends "&amp;P100". The table fields are not touched, so a
    ''' running semi-auto timer sets pump 1 back to its row's level on its next tick.
    ''' </summary>
    Private Sub Buttonoff1_Click(sender As Object, e As EventArgs) Handles Buttonoff1.Click
        TrackBarP1.Value = 0
        BunifuGaugeP1.Value = 0
        If SerialPort1.IsOpen Then
            If (TrackBarP1.Value < 10) Then
                SerialPort1.Write("&P10" & TrackBarP1.Value & vbCrLf)
            Else
                SerialPort1.Write("&P1" & TrackBarP1.Value & vbCrLf)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scroll fires only when the user moves the slider by mouse or keyboard, so the ++ and --
    ''' buttons call these handlers after they move it. The gauge follows the slider even while the
    ''' port is closed, so gauge and hardware can disagree until the next send.
    ''' </summary>
    Private Sub TrackBarP2_Scroll(sender As Object, e As EventArgs) Handles TrackBarP2.Scroll
        BunifuGaugeP2.Value = TrackBarP2.Value

        ' The write happens on the UI thread inside the event, and a level of 3 is padded to
        ' "&P203".
        If SerialPort1.IsOpen Then
            If (TrackBarP2.Value < 10) Then
                SerialPort1.Write("&P20" & TrackBarP2.Value & vbCrLf)
            Else
                SerialPort1.Write("&P2" & TrackBarP2.Value & vbCrLf)
            End If
        End If

    End Sub

    ''' <summary>
    ''' This is the pump 1 handler on channel P1. Button_pump1_inc_Click also calls it after each
    ''' step, so both paths send the same format.
    ''' </summary>
    Private Sub TrackBarP1_Scroll(sender As Object, e As EventArgs) Handles TrackBarP1.Scroll
        BunifuGaugeP1.Value = TrackBarP1.Value
        If SerialPort1.IsOpen Then
            If (TrackBarP1.Value < 10) Then
                SerialPort1.Write("&P10" & TrackBarP1.Value & vbCrLf)
            Else
                SerialPort1.Write("&P1" & TrackBarP1.Value & vbCrLf)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Gauge V3 mirrors the slider, and a level of 15 goes out as "&amp;V315".
    ''' Button_valve3_inc_Click also calls this handler.
    ''' </summary>
    Private Sub TrackBarV3_Scroll(sender As Object, e As EventArgs) Handles TrackBarV3.Scroll
        BunifuGaugeV3.Value = TrackBarV3.Value
        If SerialPort1.IsOpen Then
            If (TrackBarV3.Value < 10) Then
                SerialPort1.Write("&V30" & TrackBarV3.Value & vbCrLf)
            Else
                SerialPort1.Write("&V3" & TrackBarV3.Value & vbCrLf)
            End If
        End If


    End Sub

    ''' <summary>
    ''' This is the valve 2 handler on channel V2. Button_valve2_inc_Click also calls it after
    ''' raising the slider.
    ''' </summary>
    Private Sub TrackBarV2_Scroll(sender As Object, e As EventArgs) Handles TrackBarV2.Scroll
        BunifuGaugeV2.Value = TrackBarV2.Value
        If SerialPort1.IsOpen Then
            If (TrackBarV2.Value < 10) Then
                SerialPort1.Write("&V20" & TrackBarV2.Value & vbCrLf)
            Else

                SerialPort1.Write("&V2" & TrackBarV2.Value & vbCrLf)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gauge V1 follows the slider, and the level goes out as channel V1, e.g. 5 as "&amp;V105".
    ''' </summary>
    Private Sub TrackBarV1_Scroll(sender As Object, e As EventArgs) Handles TrackBarV1.Scroll
        BunifuGaugeV1.Value = TrackBarV1.Value
        If SerialPort1.IsOpen Then
            If (TrackBarV1.Value < 10) Then
                SerialPort1.Write("&V10" & TrackBarV1.Value & vbCrLf)
            Else

                SerialPort1.Write("&V1" & TrackBarV1.Value & vbCrLf)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Shows the reading on its progress bar, capped at 50: text 37 gives 37, and 80 gives 50. A
    ''' value below 0 passes through uncapped. Integer.Parse raises FormatException whenever the box
    ''' becomes empty or non-numeric, such as partway through a retype.
    ''' </summary>
    Private Sub Text_FLOW4_TextChanged(sender As Object, e As EventArgs) Handles Text_FLOW4.TextChanged
        If Integer.Parse(Text_FLOW4.Text) < 50 Then
            BunifuProgressBarFlow4.Value = Integer.Parse(Text_FLOW4.Text)
        Else
            BunifuProgressBarFlow4.Value = 50
        End If

    End Sub

    ''' <summary>
    ''' This is the same mapping for flow 3: the value is capped at 50, and empty or non-numeric
    ''' text makes Integer.Parse throw.
    ''' </summary>
    Private Sub Text_FLOW3_TextChanged(sender As Object, e As EventArgs) Handles Text_FLOW3.TextChanged
        If Integer.Parse(Text_FLOW3.Text) < 50 Then
            BunifuProgressBarFlow3.Value = Integer.Parse(Text_FLOW3.Text)
        Else
            BunifuProgressBarFlow3.Value = 50
        End If

    End Sub

    ''' <summary>
    ''' This is the same mapping for flow 2; for example, text 12 gives a bar value of 12.
    ''' </summary>
    Private Sub Text_FLOW2_TextChanged(sender As Object, e As EventArgs) Handles Text_FLOW2.TextChanged
        If Integer.Parse(Text_FLOW2.Text) < 50 Then
            BunifuProgressBarFlow2.Value = Integer.Parse(Text_FLOW2.Text)
        Else
            BunifuProgressBarFlow2.Value = 50
        End If
    End Sub

    ''' <summary>
    ''' This is the same mapping for flow 1; for example, text 50 falls to the else branch and gives
    ''' exactly 50.
    ''' </summary>
    Private Sub Text_FLOW1_TextChanged(sender As Object, e As EventArgs) Handles Text_FLOW1.TextChanged
        If Integer.Parse(Text_FLOW1.Text) < 50 Then
            BunifuProgressBarFlow1.Value = Integer.Parse(Text_FLOW1.Text)
        Else
            BunifuProgressBarFlow1.Value = 50
        End If

    End Sub


    ''' <summary>
    ''' Closes the port only if it is open, then swaps which connect button is enabled. If the port
    ''' is already closed, the click changes nothing. After closing, every handler in this class
    ''' still moves its slider and gauge but skips its Write until the port is open again.
    ''' </summary>
    Private Sub btnDisconnect_Click(sender As Object, e As EventArgs) Handles btnDisconnect.Click
        If (SerialPort1.IsOpen = True) Then
            SerialPort1.Close()
            btnConnect.Enabled = True
            btnDisconnect.Enabled = False
        End If
    End Sub

End Class
