''' <summary>What SAVE stores in My.Settings, read back from the settings file by a new Form1.</summary>
Public Class SaveTests

    ''' <summary>
    ''' Pairs each profile column's textbox infix with its settings key prefix; the array order
    ''' fixes the value each column is given below.
    ''' </summary>
    Private Shared ReadOnly Columns As (Box As String, Setting As String)() =
        {("v1", "valve1"), ("v2", "valve2"), ("v3", "valve3"), ("P1", "pump1"), ("P2", "pump2"), ("B1", "bypass1"), ("B2", "bypass2")}

    ''' <summary>
    ''' Searches the whole control tree by name; Single throws if no box or more than one box has
    ''' that name.
    ''' </summary>
    Private Shared Function Box(form As Form, name As String) As TextBox
        Return CType(form.Controls.Find(name, True).Single(), TextBox)
    End Function

    <Fact>
    Public Sub ProfileSaveStoresEachCellUnderItsOwnSettingAndTheNextStartLoadsIt()
        Using form = ShowForm1()
            form.Button_profile.PerformClick()
            ' Each of the 7 columns times 31 rows (00 to 30) gets a distinct value c*100+row. For
            ' example, column P1 (c = 3), row 05 gets "305", so a cell stored under another cell's
            ' key shows up as a mismatch.
            For c = 0 To Columns.Length - 1
                For row = 0 To 30
                    Box(form, $"Text_control_{Columns(c).Box}_{row:00}").Text = (c * 100 + row).ToString()
                Next
            Next
            form.Button_saveconfig.PerformClick()
        End Using
        ' Checks the in-memory settings that SAVE wrote, after the first form has been disposed.
        For c = 0 To Columns.Length - 1
            For row = 0 To 30
                Assert.Equal((c * 100 + row).ToString(), Settings($"{Columns(c).Setting}_{row:00}"))
            Next
        Next

        ' Reload drops the in-memory values and rereads the settings file, so the next form can
        ' only show what was actually persisted.
        Settings.Reload()
        Using form = ShowForm1()
            For c = 0 To Columns.Length - 1
                For row = 0 To 30
                    Assert.Equal((c * 100 + row).ToString(), Box(form, $"Text_control_{Columns(c).Box}_{row:00}").Text)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SettingAndRecordSaveStoreTheirBoxesAndKeepTheProfile()
        Dim profileCell As String
        Using form = ShowForm1()
            ' The profile cell is read before any save, so the final check shows that the setting
            ' and record saves leave the profile as it was stored.
            profileCell = form.Text_control_B2_07.Text
            form.Button_setting.PerformClick()
            form.TextBox_semi_flow1.Text = "1"
            form.TextBox_semi_flow2.Text = "2"
            form.TextBox_semi_flow3.Text = "3"
            form.TextBox_semi_delay.Text = "1234"
            form.TextBox_auto_flow1.Text = "4"
            form.TextBox_auto_flow2.Text = "5"
            form.TextBox_auto_flow3.Text = "6"
            form.TextBox_auto_delay.Text = "2345"
            form.Button_save_setting.PerformClick()
            ' Switches to the Connect/Record screen before the record file name and interval are
            ' filled in and saved.
            form.Button_connect.PerformClick()
            form.Txt_save_file.Text = "flowlog"
            form.Text_time_rec.Text = "9"
            form.Button_save_record.PerformClick()
        End Using

        ' Rereads the settings file so the new form loads persisted values rather than values left
        ' in memory.
        Settings.Reload()
        Using form = ShowForm1()
            ' All ten boxes are compared as one array, so a single failure reports every loaded
            ' value at once.
            Assert.Equal({"1", "2", "3", "1234", "4", "5", "6", "2345", "flowlog", "9"},
                         {form.TextBox_semi_flow1.Text, form.TextBox_semi_flow2.Text, form.TextBox_semi_flow3.Text, form.TextBox_semi_delay.Text,
                          form.TextBox_auto_flow1.Text, form.TextBox_auto_flow2.Text, form.TextBox_auto_flow3.Text, form.TextBox_auto_delay.Text,
                          form.Txt_save_file.Text, form.Text_time_rec.Text})
            Assert.Equal(profileCell, form.Text_control_B2_07.Text)
        End Using
    End Sub
End Class
