''' <summary>Semi-auto applies the chosen profile rows on START and on each tick; auto runs its timer; STOP ends both.</summary>
Public Class ModeTests
    Implements IDisposable

    Private ReadOnly form As ZENDAREL.Form1 = ShowForm1()

    Public Sub New()
        For Each group As Control In form.Panel_profile.Controls
            For Each cell In group.Controls.OfType(Of TextBox)()
                cell.Text = "0"
            Next
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Sliders() As Integer()
        Return {form.TrackBarV1.Value, form.TrackBarP1.Value, form.TrackBar_bypass1.Value, form.TrackBarV2.Value, form.TrackBarP2.Value, form.TrackBar_bypass2.Value, form.TrackBarV3.Value}
    End Function

    Private Function Gauges() As Integer()
        Return {form.BunifuGaugeV1.Value, form.BunifuGaugeP1.Value, form.BunifuGauge_bypass1.Value, form.BunifuGaugeV2.Value, form.BunifuGaugeP2.Value, form.BunifuGauge_bypass2.Value, form.BunifuGaugeV3.Value}
    End Function

    ''' <summary>With both modes running, the STOP button shows MANUAL and stops both timers.</summary>
    Private Sub StopEndsBothModes(stopButton As Button)
        form.TextBox_semi_delay.Text = "1000"
        form.TextBox_auto_delay.Text = "1000"
        form.Button_start_semi_auto.PerformClick()
        form.Button_start_auto.PerformClick()
        stopButton.PerformClick()
        Assert.Equal("MANUAL", form.Label_MODE.Text)
        Assert.False(form.Timer_semi_auto.Enabled)
        Assert.False(form.Timer_auto.Enabled)
    End Sub

    <Fact>
    Public Sub SemiAutoAppliesEachFlowsRowOnStartAndOnEachTick()
        form.Text_control_v1_03.Text = "11" : form.Text_control_P1_03.Text = "22" : form.Text_control_B1_03.Text = "30"
        form.Text_control_v2_05.Text = "33" : form.Text_control_P2_05.Text = "44" : form.Text_control_B2_05.Text = "18"
        form.Text_control_v3_07.Text = "55"
        form.Text_control_v1_04.Text = "66" : form.Text_control_P1_04.Text = "77" : form.Text_control_B1_04.Text = "40"
        form.Button_setting.PerformClick()
        form.TextBox_semi_flow1.Text = "3"
        form.TextBox_semi_flow2.Text = "5"
        form.TextBox_semi_flow3.Text = "7"
        form.TextBox_semi_delay.Text = "1500"

        form.Button_start_semi_auto.PerformClick()
        Assert.Equal({11, 22, 15, 33, 44, 9, 55}, Sliders())
        Assert.Equal({11, 22, 30, 33, 44, 18, 55}, Gauges())
        Assert.Equal("SEMI AUTO", form.Label_MODE.Text)
        Assert.True(form.Timer_semi_auto.Enabled)
        Assert.Equal(1500, form.Timer_semi_auto.Interval)

        form.TextBox_semi_flow1.Text = "4"
        form.TextBox_semi_delay.Text = "700"
        CallHidden(form.Timer_semi_auto, "OnTick", EventArgs.Empty)
        Assert.Equal({66, 77, 20, 33, 44, 9, 55}, Sliders())
        Assert.Equal({66, 77, 40, 33, 44, 18, 55}, Gauges())
        Assert.Equal(700, form.Timer_semi_auto.Interval)

        StopEndsBothModes(form.Button_stop_semi_auto)
    End Sub

    <Fact>
    Public Sub ABoxThatIsNoNumberStopsSemiAutoStartAndSkipsItsTick()
        form.Text_control_v1_00.Text = "12"
        form.Button_setting.PerformClick()
        form.TextBox_semi_flow1.Text = "0"
        form.TextBox_semi_delay.Text = ""
        Assert.Throws(Of FormatException)(Sub() form.Button_start_semi_auto.PerformClick())
        Assert.Equal(0, form.TrackBarV1.Value)

        form.TextBox_semi_delay.Text = "1000"
        form.TextBox_semi_flow1.Text = ""
        Assert.Throws(Of FormatException)(Sub() form.Button_start_semi_auto.PerformClick())
        Assert.False(form.Timer_semi_auto.Enabled)

        ' A box being retyped while the mode runs: the tick loads and sends nothing, and keeps its delay.
        CallHidden(form.Timer_semi_auto, "OnTick", EventArgs.Empty)
        form.TextBox_semi_flow1.Text = "0"
        For Each delay In {"soon", "0"}
            form.TextBox_semi_delay.Text = delay
            CallHidden(form.Timer_semi_auto, "OnTick", EventArgs.Empty)
        Next
        Assert.Equal(0, form.TrackBarV1.Value)
        Assert.Equal(1000, form.Timer_semi_auto.Interval)
    End Sub

    <Fact>
    Public Sub AutoRunsItsTimerAtTheDelayUntilStop()
        form.Button_setting.PerformClick()
        form.TextBox_auto_flow1.Text = "1"
        form.TextBox_auto_flow2.Text = "2"
        form.TextBox_auto_flow3.Text = "3"
        form.TextBox_auto_delay.Text = "1200"
        form.Button_start_auto.PerformClick()
        Assert.Equal("AUTO", form.Label_MODE.Text)
        Assert.True(form.Timer_auto.Enabled)
        Assert.Equal(1200, form.Timer_auto.Interval)

        form.TextBox_auto_delay.Text = "800"
        CallHidden(form.Timer_auto, "OnTick", EventArgs.Empty)
        Assert.Equal(800, form.Timer_auto.Interval)
        ' A delay being retyped keeps the last one.
        For Each delay In {"", "0"}
            form.TextBox_auto_delay.Text = delay
            CallHidden(form.Timer_auto, "OnTick", EventArgs.Empty)
        Next
        Assert.Equal(800, form.Timer_auto.Interval)

        StopEndsBothModes(form.Button_stop_auto)
    End Sub
End Class
