Imports System.Reflection

Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsForm1AndLoadShowsTheSettings()
        ' Builds the application object, calls its protected OnCreateMainForm, and reads the
        ' non-public MainForm property through reflection to see which form it created.
        Dim app As New ZENDAREL.My.MyApplication()
        CallHidden(app, "OnCreateMainForm")
        Assert.IsType(Of ZENDAREL.Form1)(GetType(ZENDAREL.My.MyApplication).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app))

        ' These settings are changed in memory before the form is created, so Load must copy them
        ' into one profile cell, one semi box, one auto box and the file name box.
        Settings.valve2_17 = "42"
        Settings.pump1_03 = "17"
        Settings.semi_delay = "750"
        Settings.auto_flow3 = "9"
        Settings.record_file_name = "run7"
        Using form = ShowForm1()
            Assert.Equal("42", form.Text_control_v2_17.Text)
            Assert.Equal("17", form.Text_control_P1_03.Text)
            Assert.Equal("750", form.TextBox_semi_delay.Text)
            Assert.Equal("9", form.TextBox_auto_flow3.Text)
            Assert.Equal("run7", form.Txt_save_file.Text)
            ' The port list filled at load must equal the system's serial port names, in the same
            ' order.
            Assert.Equal(IO.Ports.SerialPort.GetPortNames(), form.cmbPort.Items.Cast(Of String)().ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub EachSideButtonShowsItsScreenAlone()
        Using form = ShowForm1()
            ' Each side button must leave exactly its own panel visible, set its header text and
            ' colour the top bar.
            Dim panels = {form.Panel_display, form.Panel_profile, form.Panel_connect, form.Panel_setting}
            Dim screens = {(form.Button_control, form.Panel_display, "Control", Color.BlueViolet),
                           (form.Button_profile, form.Panel_profile, "Profile", Color.Orange),
                           (form.Button_connect, form.Panel_connect, "Connect/Record", Color.DodgerBlue),
                           (form.Button_setting, form.Panel_setting, "Setting", Color.Red)}
            For Each screen In screens
                screen.Item1.PerformClick()
                For Each panel In panels
                    ' Only the screen's own panel is expected visible; every other panel must be
                    ' hidden.
                    Assert.Equal(panel Is screen.Item2, panel.Visible)
                Next
                Assert.Equal(screen.Item3, form.Label_header.Text)
                Assert.Equal(screen.Item4, form.Panel_top.BackColor)
            Next
        End Using
    End Sub
End Class
