Imports System.Globalization

''' <summary>The clock, and recording to the program folder's log on the clock's count.</summary>
Public Class RecordTests

    ''' <summary>The clock's tick once its second has changed, as the one-second timer ticks.</summary>
    Private Shared Sub TickInTheNextSecond(form As ZENDAREL.Form1)
        Dim second = DateTime.Now.Second
        While DateTime.Now.Second = second
            Threading.Thread.Sleep(50)
        End While
        CallHidden(form.Timer_time_display, "OnTick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub TheClockTickShowsTheDateAndTime()
        Using form = ShowForm1()
            CallHidden(form.Timer_time_display, "OnTick", EventArgs.Empty)
            Dim shown = DateTime.ParseExact(form.Label_time.Text, "ddd/d/MM/yyyy HH:mm:ss", CultureInfo.CurrentCulture)
            Assert.InRange((DateTime.Now - shown).TotalSeconds, 0, 2)
        End Using
    End Sub

    <Fact>
    Public Sub StartWritesTheHeaderTheClockAppendsOnItsCountAndStopEndsIt()
        Dim name = "rec-" & Guid.NewGuid().ToString("N")
        Dim log = Path.Combine(Windows.Forms.Application.StartupPath, name & ".log")
        ' The clock counts a second only when it differs from the last one counted, which starts at 0.
        While DateTime.Now.Second >= 57
            Threading.Thread.Sleep(200)
        End While
        Using form = ShowForm1()
            form.Button_connect.PerformClick()
            form.Txt_save_file.Text = name
            form.Text_time_rec.Text = "2"
            form.Button_start_record.PerformClick()
            Assert.StartsWith("----------- START REC", File.ReadAllLines(log)(0))
            Assert.Equal({"Record = 2 mS /", " DD MM YYY /HH MM SS /FLOW1/FLOW2/FLOW3/FLOW4/VALVE1/VALVE2/VALVE3/PUMP1/PUMP2/Bypass1/Bypass2"}, File.ReadAllLines(log).Skip(1))

            form.TrackBarV2.Value = 7
            CallHidden(form.TrackBarV2, "OnScroll", EventArgs.Empty)
            TickInTheNextSecond(form)
            Assert.Equal(3, File.ReadAllLines(log).Length)
            TickInTheNextSecond(form)
            Assert.Equal(4, File.ReadAllLines(log).Length)
            Assert.EndsWith("  /  /  /  /  / 0 / 7 / 0 / 0 / 0 / 0 / 0", File.ReadAllLines(log).Last())

            ' An interval the timer cannot take is refused; the recording goes on at its own.
            form.Text_time_rec.Text = "0"
            Assert.True(ClosesAMessageBox(AddressOf form.Button_start_record.PerformClick))
            TickInTheNextSecond(form)
            TickInTheNextSecond(form)
            Assert.Equal(5, File.ReadAllLines(log).Length)
            form.Button_control.PerformClick()
            Assert.True(form.Label_REC.Visible)

            form.Button_connect.PerformClick()
            form.Button_stop_record.PerformClick()
            form.Button_control.PerformClick()
            Assert.False(form.Label_REC.Visible)
            For tick = 1 To 3
                TickInTheNextSecond(form)
            Next
            Assert.Equal(5, File.ReadAllLines(log).Length)
        End Using
        File.Delete(log)
    End Sub
End Class
