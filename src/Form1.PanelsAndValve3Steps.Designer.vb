Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializePanelsAndValve3Steps()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))

        ' 
        ' Panel4
        ' 
        Panel4.Controls.Add(TrackBar_bypass1)
        Panel4.Controls.Add(Button_bypass2_dec)
        Panel4.Controls.Add(Button_bypass2_inc)
        Panel4.Controls.Add(Button_bypass1_dec)
        Panel4.Controls.Add(Button_bypass1_inc)
        Panel4.Controls.Add(Button_bypass2_calibrate)
        Panel4.Controls.Add(Label14)
        Panel4.Controls.Add(Label15)
        Panel4.Controls.Add(TrackBar_bypass2)
        Panel4.Controls.Add(BunifuGauge_bypass1)
        Panel4.Controls.Add(BunifuGauge_bypass2)
        Panel4.Location = New Point(400, 173)
        Panel4.Margin = New Padding(2, 3, 2, 3)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(206, 450)
        Panel4.TabIndex = 73
        ' 
        ' Button_bypass1_calibrate
        ' 
        Button_bypass1_calibrate.Location = New Point(15, 141)
        Button_bypass1_calibrate.Margin = New Padding(2, 3, 2, 3)
        Button_bypass1_calibrate.Name = "Button_bypass1_calibrate"
        Button_bypass1_calibrate.Size = New Size(114, 36)
        Button_bypass1_calibrate.TabIndex = 73
        Button_bypass1_calibrate.Text = "Calibrate(off)"
        Button_bypass1_calibrate.UseVisualStyleBackColor = True
        ' 
        ' TrackBar_bypass1
        ' 
        TrackBar_bypass1.Location = New Point(15, 99)
        TrackBar_bypass1.Margin = New Padding(2, 2, 2, 2)
        TrackBar_bypass1.Maximum = 50
        TrackBar_bypass1.Name = "TrackBar_bypass1"
        TrackBar_bypass1.Size = New Size(114, 45)
        TrackBar_bypass1.TabIndex = 80
        ' 
        ' Button_bypass2_dec
        ' 
        Button_bypass2_dec.Location = New Point(152, 300)
        Button_bypass2_dec.Margin = New Padding(2, 2, 2, 2)
        Button_bypass2_dec.Name = "Button_bypass2_dec"
        Button_bypass2_dec.Size = New Size(46, 33)
        Button_bypass2_dec.TabIndex = 79
        Button_bypass2_dec.Text = "--"
        Button_bypass2_dec.UseVisualStyleBackColor = True
        ' 
        ' Button_bypass2_inc
        ' 
        Button_bypass2_inc.Location = New Point(152, 263)
        Button_bypass2_inc.Margin = New Padding(2, 2, 2, 2)
        Button_bypass2_inc.Name = "Button_bypass2_inc"
        Button_bypass2_inc.Size = New Size(46, 33)
        Button_bypass2_inc.TabIndex = 78
        Button_bypass2_inc.Text = "++"
        Button_bypass2_inc.UseVisualStyleBackColor = True
        ' 
        ' Button_bypass1_dec
        ' 
        Button_bypass1_dec.Location = New Point(152, 93)
        Button_bypass1_dec.Margin = New Padding(2, 2, 2, 2)
        Button_bypass1_dec.Name = "Button_bypass1_dec"
        Button_bypass1_dec.Size = New Size(46, 33)
        Button_bypass1_dec.TabIndex = 77
        Button_bypass1_dec.Text = "--"
        Button_bypass1_dec.UseVisualStyleBackColor = True
        ' 
        ' Button_bypass1_inc
        ' 
        Button_bypass1_inc.Location = New Point(152, 57)
        Button_bypass1_inc.Margin = New Padding(2, 2, 2, 2)
        Button_bypass1_inc.Name = "Button_bypass1_inc"
        Button_bypass1_inc.Size = New Size(46, 33)
        Button_bypass1_inc.TabIndex = 76
        Button_bypass1_inc.Text = "++"
        Button_bypass1_inc.UseVisualStyleBackColor = True
        ' 
        ' Button_bypass2_calibrate
        ' 
        Button_bypass2_calibrate.Location = New Point(15, 348)
        Button_bypass2_calibrate.Margin = New Padding(2, 3, 2, 3)
        Button_bypass2_calibrate.Name = "Button_bypass2_calibrate"
        Button_bypass2_calibrate.Size = New Size(114, 36)
        Button_bypass2_calibrate.TabIndex = 75
        Button_bypass2_calibrate.Text = "Calibrate(off)"
        Button_bypass2_calibrate.UseVisualStyleBackColor = True
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label14.Location = New Point(32, 211)
        Label14.Margin = New Padding(2, 0, 2, 0)
        Label14.Name = "Label14"
        Label14.Size = New Size(97, 17)
        Label14.TabIndex = 71
        Label14.Text = "ValveBypass2"
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label15.Location = New Point(28, 4)
        Label15.Margin = New Padding(2, 0, 2, 0)
        Label15.Name = "Label15"
        Label15.Size = New Size(101, 17)
        Label15.TabIndex = 70
        Label15.Text = "Valve Bypass1"
        ' 
        ' TrackBar_bypass2
        ' 
        TrackBar_bypass2.Location = New Point(15, 306)
        TrackBar_bypass2.Margin = New Padding(2, 3, 2, 3)
        TrackBar_bypass2.Maximum = 50
        TrackBar_bypass2.Name = "TrackBar_bypass2"
        TrackBar_bypass2.Size = New Size(114, 45)
        TrackBar_bypass2.TabIndex = 68
        ' 
        ' BunifuGauge_bypass1
        ' 
        BunifuGauge_bypass1.BackgroundImage = CType(resources.GetObject("BunifuGauge_bypass1.BackgroundImage"), Image)
        BunifuGauge_bypass1.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        BunifuGauge_bypass1.Location = New Point(11, 5)
        BunifuGauge_bypass1.Margin = New Padding(4, 4, 4, 4)
        BunifuGauge_bypass1.Name = "BunifuGauge_bypass1"
        BunifuGauge_bypass1.ProgressBgColor = Color.Red
        BunifuGauge_bypass1.ProgressColor1 = Color.Blue
        BunifuGauge_bypass1.ProgressColor2 = Color.Aqua
        BunifuGauge_bypass1.Size = New Size(134, 101)
        BunifuGauge_bypass1.Suffix = ""
        BunifuGauge_bypass1.TabIndex = 82
        BunifuGauge_bypass1.Thickness = 10
        BunifuGauge_bypass1.Value = 0
        ' 
        ' BunifuGauge_bypass2
        ' 
        BunifuGauge_bypass2.BackgroundImage = CType(resources.GetObject("BunifuGauge_bypass2.BackgroundImage"), Image)
        BunifuGauge_bypass2.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        BunifuGauge_bypass2.Location = New Point(11, 210)
        BunifuGauge_bypass2.Margin = New Padding(4, 4, 4, 4)
        BunifuGauge_bypass2.Name = "BunifuGauge_bypass2"
        BunifuGauge_bypass2.ProgressBgColor = Color.FromArgb(CByte(255), CByte(128), CByte(0))
        BunifuGauge_bypass2.ProgressColor1 = Color.Blue
        BunifuGauge_bypass2.ProgressColor2 = Color.Lime
        BunifuGauge_bypass2.Size = New Size(134, 101)
        BunifuGauge_bypass2.Suffix = ""
        BunifuGauge_bypass2.TabIndex = 81
        BunifuGauge_bypass2.Thickness = 10
        BunifuGauge_bypass2.Value = 0
        ' 
        ' Panel_display
        ' 
        Panel_display.Controls.Add(Panel_control)
        Panel_display.Controls.Add(Panel4)
        Panel_display.Controls.Add(Panel2)
        Panel_display.Controls.Add(Panel3)
        Panel_display.Location = New Point(192, 59)
        Panel_display.Margin = New Padding(2, 2, 2, 2)
        Panel_display.Name = "Panel_display"
        Panel_display.Size = New Size(611, 628)
        Panel_display.TabIndex = 74
        ' 
        ' Panel_connect
        ' 
        Panel_connect.Controls.Add(Button_save_record)
        Panel_connect.Controls.Add(Label_time)
        Panel_connect.Controls.Add(Label20)
        Panel_connect.Controls.Add(Button_stop_record)
        Panel_connect.Controls.Add(Button_start_record)
        Panel_connect.Controls.Add(Txt_save_file)
        Panel_connect.Controls.Add(Label19)
        Panel_connect.Controls.Add(Label18)
        Panel_connect.Controls.Add(Label17)
        Panel_connect.Controls.Add(Button_refresh)
        Panel_connect.Controls.Add(Label16)
        Panel_connect.Controls.Add(btnDisconnect)
        Panel_connect.Controls.Add(cmbPort)
        Panel_connect.Controls.Add(Text_time_rec)
        Panel_connect.Controls.Add(btnConnect)
        Panel_connect.Location = New Point(191, 62)
        Panel_connect.Margin = New Padding(2, 2, 2, 2)
        Panel_connect.Name = "Panel_connect"
        Panel_connect.Size = New Size(610, 628)
        Panel_connect.TabIndex = 75
        Panel_connect.Visible = False
        ' 
        ' Button_save_record
        ' 
        Button_save_record.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button_save_record.Location = New Point(460, 575)
        Button_save_record.Name = "Button_save_record"
        Button_save_record.Size = New Size(121, 42)
        Button_save_record.TabIndex = 75
        Button_save_record.Text = "SAVE"
        Button_save_record.UseVisualStyleBackColor = True
        ' 
        ' Label_time
        ' 
        Label_time.AutoSize = True
        Label_time.Font = New Font("Microsoft Sans Serif", 18F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label_time.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        Label_time.Location = New Point(198, 60)
        Label_time.Margin = New Padding(2, 0, 2, 0)
        Label_time.Name = "Label_time"
        Label_time.Size = New Size(103, 29)
        Label_time.TabIndex = 74
        Label_time.Text = "00:00:00"
        ' 
        ' Label20
        ' 
        Label20.AutoSize = True
        Label20.Font = New Font("Microsoft Sans Serif", 18F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label20.Location = New Point(459, 164)
        Label20.Margin = New Padding(2, 0, 2, 0)
        Label20.Name = "Label20"
        Label20.Size = New Size(53, 29)
        Label20.TabIndex = 73
        Label20.Text = ".log"
        ' 
        ' Button_stop_record
        ' 
        Button_stop_record.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button_stop_record.Location = New Point(334, 279)
        Button_stop_record.Name = "Button_stop_record"
        Button_stop_record.Size = New Size(121, 42)
        Button_stop_record.TabIndex = 41
        Button_stop_record.Text = "STOP Record"
        Button_stop_record.UseVisualStyleBackColor = True
        ' 
        ' Button_start_record
        ' 
        Button_start_record.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button_start_record.Location = New Point(202, 279)
        Button_start_record.Name = "Button_start_record"
        Button_start_record.Size = New Size(123, 42)
        Button_start_record.TabIndex = 40
        Button_start_record.Text = "START Record"
        Button_start_record.UseVisualStyleBackColor = True
        ' 
        ' Txt_save_file
        ' 
        Txt_save_file.Anchor = AnchorStyles.None
        Txt_save_file.Font = New Font("Microsoft Sans Serif", 18F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Txt_save_file.Location = New Point(201, 162)
        Txt_save_file.Margin = New Padding(2, 3, 2, 3)
        Txt_save_file.Name = "Txt_save_file"
        Txt_save_file.Size = New Size(254, 35)
        Txt_save_file.TabIndex = 39
        Txt_save_file.Text = "data"
        ' 
        ' Label19
        ' 
        Label19.AutoSize = True
        Label19.Font = New Font("Microsoft Sans Serif", 18F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label19.Location = New Point(198, 124)
        Label19.Margin = New Padding(2, 0, 2, 0)
        Label19.Name = "Label19"
        Label19.Size = New Size(210, 29)
        Label19.TabIndex = 38
        Label19.Text = "Record File Name"
        ' 
        ' Label18
        ' 
        Label18.AutoSize = True
        Label18.Font = New Font("Microsoft Sans Serif", 18F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label18.Location = New Point(196, 436)
        Label18.Margin = New Padding(2, 0, 2, 0)
        Label18.Name = "Label18"
        Label18.Size = New Size(230, 29)
        Label18.TabIndex = 37
        Label18.Text = "Communication Port"
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.Font = New Font("Microsoft Sans Serif", 18F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label17.Location = New Point(461, 219)
        Label17.Margin = New Padding(2, 0, 2, 0)
        Label17.Name = "Label17"
        Label17.Size = New Size(51, 29)
        Label17.TabIndex = 37
        Label17.Text = "sec"
        ' 
        ' Button_refresh
        ' 
        Button_refresh.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button_refresh.Location = New Point(200, 480)
        Button_refresh.Name = "Button_refresh"
        Button_refresh.Size = New Size(125, 42)
        Button_refresh.TabIndex = 29
        Button_refresh.Text = "Refresh"
        Button_refresh.UseVisualStyleBackColor = True
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.Font = New Font("Microsoft Sans Serif", 18F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label16.Location = New Point(198, 214)
        Label16.Margin = New Padding(2, 0, 2, 0)
        Label16.Name = "Label16"
        Label16.Size = New Size(154, 29)
        Label16.TabIndex = 36
        Label16.Text = "Record Time"
        ' 
        ' Text_time_rec
        ' 
        Text_time_rec.Anchor = AnchorStyles.None
        Text_time_rec.Font = New Font("Microsoft Sans Serif", 18F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_time_rec.Location = New Point(364, 214)
        Text_time_rec.Margin = New Padding(2, 3, 2, 3)
        Text_time_rec.Name = "Text_time_rec"
        Text_time_rec.Size = New Size(94, 35)
        Text_time_rec.TabIndex = 30
        Text_time_rec.Text = "2"
        Text_time_rec.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel_profile
        ' 
        Panel_profile.Controls.Add(Button_saveconfig)
        Panel_profile.Controls.Add(GroupBox3)
        Panel_profile.Controls.Add(GroupBox2)
        Panel_profile.Controls.Add(GroupBox1)
        Panel_profile.Location = New Point(193, 59)
        Panel_profile.Margin = New Padding(2, 2, 2, 2)
        Panel_profile.Name = "Panel_profile"
        Panel_profile.Size = New Size(610, 628)
        Panel_profile.TabIndex = 76
        Panel_profile.Visible = False
        ' 
        ' Button_saveconfig
        ' 
        Button_saveconfig.Location = New Point(460, 575)
        Button_saveconfig.Margin = New Padding(2, 3, 2, 3)
        Button_saveconfig.Name = "Button_saveconfig"
        Button_saveconfig.Size = New Size(114, 36)
        Button_saveconfig.TabIndex = 76
        Button_saveconfig.Text = "SAVE"
        Button_saveconfig.UseVisualStyleBackColor = True
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(Label94)
        GroupBox3.Controls.Add(Text_control_v3_30)
        GroupBox3.Controls.Add(Label95)
        GroupBox3.Controls.Add(Text_control_v3_29)
        GroupBox3.Controls.Add(Label96)
        GroupBox3.Controls.Add(Text_control_v3_28)
        GroupBox3.Controls.Add(Label97)
        GroupBox3.Controls.Add(Text_control_v3_27)
        GroupBox3.Controls.Add(Label98)
        GroupBox3.Controls.Add(Text_control_v3_26)
        GroupBox3.Controls.Add(Label99)
        GroupBox3.Controls.Add(Text_control_v3_25)
        GroupBox3.Controls.Add(Label100)
        GroupBox3.Controls.Add(Text_control_v3_24)
        GroupBox3.Controls.Add(Label101)
        GroupBox3.Controls.Add(Text_control_v3_23)
        GroupBox3.Controls.Add(Label102)
        GroupBox3.Controls.Add(Text_control_v3_22)
        GroupBox3.Controls.Add(Label103)
        GroupBox3.Controls.Add(Text_control_v3_21)
        GroupBox3.Controls.Add(Label104)
        GroupBox3.Controls.Add(Text_control_v3_20)
        GroupBox3.Controls.Add(Label105)
        GroupBox3.Controls.Add(Text_control_v3_19)
        GroupBox3.Controls.Add(Label106)
        GroupBox3.Controls.Add(Text_control_v3_18)
        GroupBox3.Controls.Add(Label107)
        GroupBox3.Controls.Add(Text_control_v3_17)
        GroupBox3.Controls.Add(Label108)
        GroupBox3.Controls.Add(Text_control_v3_16)
        GroupBox3.Controls.Add(Label109)
        GroupBox3.Controls.Add(Text_control_v3_15)
        GroupBox3.Controls.Add(Label110)
        GroupBox3.Controls.Add(Text_control_v3_14)
        GroupBox3.Controls.Add(Label111)
        GroupBox3.Controls.Add(Text_control_v3_13)
        GroupBox3.Controls.Add(Label112)
        GroupBox3.Controls.Add(Text_control_v3_12)
        GroupBox3.Controls.Add(Label113)
        GroupBox3.Controls.Add(Text_control_v3_11)
        GroupBox3.Controls.Add(Label114)
        GroupBox3.Controls.Add(Text_control_v3_10)
        GroupBox3.Controls.Add(Label115)
        GroupBox3.Controls.Add(Text_control_v3_09)
        GroupBox3.Controls.Add(Label116)
        GroupBox3.Controls.Add(Text_control_v3_08)
        GroupBox3.Controls.Add(Label117)
        GroupBox3.Controls.Add(Text_control_v3_07)
        GroupBox3.Controls.Add(Label118)
        GroupBox3.Controls.Add(Text_control_v3_06)
        GroupBox3.Controls.Add(Label119)
        GroupBox3.Controls.Add(Text_control_v3_05)
        GroupBox3.Controls.Add(Label120)
        GroupBox3.Controls.Add(Text_control_v3_04)
        GroupBox3.Controls.Add(Label121)
        GroupBox3.Controls.Add(Text_control_v3_03)
        GroupBox3.Controls.Add(Label122)
        GroupBox3.Controls.Add(Text_control_v3_02)
        GroupBox3.Controls.Add(Label123)
        GroupBox3.Controls.Add(Text_control_v3_01)
        GroupBox3.Controls.Add(Label124)
        GroupBox3.Controls.Add(Label125)
        GroupBox3.Controls.Add(Text_control_v3_00)
        GroupBox3.Controls.Add(Label126)
        GroupBox3.Font = New Font("Microsoft Sans Serif", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupBox3.ForeColor = Color.FromArgb(CByte(255), CByte(128), CByte(0))
        GroupBox3.Location = New Point(267, 2)
        GroupBox3.Margin = New Padding(2, 2, 2, 2)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Padding = New Padding(2, 2, 2, 2)
        GroupBox3.Size = New Size(103, 623)
        GroupBox3.TabIndex = 42
        GroupBox3.TabStop = False
        GroupBox3.Text = "FLOW3/FLOW4"
        ' 
        ' Label94
        ' 
        Label94.AutoSize = True
        Label94.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label94.Location = New Point(13, 600)
        Label94.Margin = New Padding(2, 0, 2, 0)
        Label94.Name = "Label94"
        Label94.Size = New Size(24, 17)
        Label94.TabIndex = 195
        Label94.Text = "30"
        ' 
        ' Text_control_v3_30
        ' 
        Text_control_v3_30.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_30.Location = New Point(40, 600)
        Text_control_v3_30.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_30.Name = "Text_control_v3_30"
        Text_control_v3_30.Size = New Size(26, 19)
        Text_control_v3_30.TabIndex = 194
        Text_control_v3_30.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label95
        ' 
        Label95.AutoSize = True
        Label95.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label95.Location = New Point(13, 581)
        Label95.Margin = New Padding(2, 0, 2, 0)
        Label95.Name = "Label95"
        Label95.Size = New Size(24, 17)
        Label95.TabIndex = 191
        Label95.Text = "29"
        ' 
        ' Text_control_v3_29
        ' 
        Text_control_v3_29.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_29.Location = New Point(40, 581)
        Text_control_v3_29.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_29.Name = "Text_control_v3_29"
        Text_control_v3_29.Size = New Size(26, 19)
        Text_control_v3_29.TabIndex = 190
        Text_control_v3_29.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label96
        ' 
        Label96.AutoSize = True
        Label96.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label96.Location = New Point(13, 562)
        Label96.Margin = New Padding(2, 0, 2, 0)
        Label96.Name = "Label96"
        Label96.Size = New Size(24, 17)
        Label96.TabIndex = 187
        Label96.Text = "28"
        ' 
        ' Text_control_v3_28
        ' 
        Text_control_v3_28.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_28.Location = New Point(40, 562)
        Text_control_v3_28.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_28.Name = "Text_control_v3_28"
        Text_control_v3_28.Size = New Size(26, 19)
        Text_control_v3_28.TabIndex = 186
        Text_control_v3_28.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label97
        ' 
        Label97.AutoSize = True
        Label97.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label97.Location = New Point(13, 544)
        Label97.Margin = New Padding(2, 0, 2, 0)
        Label97.Name = "Label97"
        Label97.Size = New Size(24, 17)
        Label97.TabIndex = 183
        Label97.Text = "27"
        ' 
        ' Text_control_v3_27
        ' 
        Text_control_v3_27.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_27.Location = New Point(40, 544)
        Text_control_v3_27.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_27.Name = "Text_control_v3_27"
        Text_control_v3_27.Size = New Size(26, 19)
        Text_control_v3_27.TabIndex = 182
        Text_control_v3_27.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label98
        ' 
        Label98.AutoSize = True
        Label98.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label98.Location = New Point(13, 525)
        Label98.Margin = New Padding(2, 0, 2, 0)
        Label98.Name = "Label98"
        Label98.Size = New Size(24, 17)
        Label98.TabIndex = 179
        Label98.Text = "26"
        ' 
        ' Text_control_v3_26
        ' 
        Text_control_v3_26.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_26.Location = New Point(40, 525)
        Text_control_v3_26.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_26.Name = "Text_control_v3_26"
        Text_control_v3_26.Size = New Size(26, 19)
        Text_control_v3_26.TabIndex = 178
        Text_control_v3_26.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label99
        ' 
        Label99.AutoSize = True
        Label99.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label99.Location = New Point(13, 506)
        Label99.Margin = New Padding(2, 0, 2, 0)
        Label99.Name = "Label99"
        Label99.Size = New Size(24, 17)
        Label99.TabIndex = 175
        Label99.Text = "25"
        ' 
        ' Text_control_v3_25
        ' 
        Text_control_v3_25.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_25.Location = New Point(40, 506)
        Text_control_v3_25.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_25.Name = "Text_control_v3_25"
        Text_control_v3_25.Size = New Size(26, 19)
        Text_control_v3_25.TabIndex = 174
        Text_control_v3_25.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label100
        ' 
        Label100.AutoSize = True
        Label100.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label100.Location = New Point(13, 488)
        Label100.Margin = New Padding(2, 0, 2, 0)
        Label100.Name = "Label100"
        Label100.Size = New Size(24, 17)
        Label100.TabIndex = 171
        Label100.Text = "24"
        ' 
        ' Text_control_v3_24
        ' 
        Text_control_v3_24.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_24.Location = New Point(40, 488)
        Text_control_v3_24.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_24.Name = "Text_control_v3_24"
        Text_control_v3_24.Size = New Size(26, 19)
        Text_control_v3_24.TabIndex = 170
        Text_control_v3_24.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label101
        ' 
        Label101.AutoSize = True
        Label101.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label101.Location = New Point(13, 469)
        Label101.Margin = New Padding(2, 0, 2, 0)
        Label101.Name = "Label101"
        Label101.Size = New Size(24, 17)
        Label101.TabIndex = 167
        Label101.Text = "23"
        ' 
        ' Text_control_v3_23
        ' 
        Text_control_v3_23.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_23.Location = New Point(40, 469)
        Text_control_v3_23.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_23.Name = "Text_control_v3_23"
        Text_control_v3_23.Size = New Size(26, 19)
        Text_control_v3_23.TabIndex = 166
        Text_control_v3_23.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label102
        ' 
        Label102.AutoSize = True
        Label102.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label102.Location = New Point(13, 450)
        Label102.Margin = New Padding(2, 0, 2, 0)
        Label102.Name = "Label102"
        Label102.Size = New Size(24, 17)
        Label102.TabIndex = 163
        Label102.Text = "22"
        ' 
        ' Text_control_v3_22
        ' 
        Text_control_v3_22.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_22.Location = New Point(40, 450)
        Text_control_v3_22.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_22.Name = "Text_control_v3_22"
        Text_control_v3_22.Size = New Size(26, 19)
        Text_control_v3_22.TabIndex = 162
        Text_control_v3_22.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label103
        ' 
        Label103.AutoSize = True
        Label103.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label103.Location = New Point(13, 431)
        Label103.Margin = New Padding(2, 0, 2, 0)
        Label103.Name = "Label103"
        Label103.Size = New Size(24, 17)
        Label103.TabIndex = 159
        Label103.Text = "21"
        ' 
        ' Text_control_v3_21
        ' 
        Text_control_v3_21.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_21.Location = New Point(40, 431)
        Text_control_v3_21.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_21.Name = "Text_control_v3_21"
        Text_control_v3_21.Size = New Size(26, 19)
        Text_control_v3_21.TabIndex = 158
        Text_control_v3_21.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label104
        ' 
        Label104.AutoSize = True
        Label104.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label104.Location = New Point(13, 413)
        Label104.Margin = New Padding(2, 0, 2, 0)
        Label104.Name = "Label104"
        Label104.Size = New Size(24, 17)
        Label104.TabIndex = 155
        Label104.Text = "20"
        ' 
        ' Text_control_v3_20
        ' 
        Text_control_v3_20.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_20.Location = New Point(40, 413)
        Text_control_v3_20.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_20.Name = "Text_control_v3_20"
        Text_control_v3_20.Size = New Size(26, 19)
        Text_control_v3_20.TabIndex = 154
        Text_control_v3_20.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label105
        ' 
        Label105.AutoSize = True
        Label105.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label105.Location = New Point(13, 394)
        Label105.Margin = New Padding(2, 0, 2, 0)
        Label105.Name = "Label105"
        Label105.Size = New Size(24, 17)
        Label105.TabIndex = 151
        Label105.Text = "19"
        ' 
        ' Text_control_v3_19
        ' 
        Text_control_v3_19.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_19.Location = New Point(40, 394)
        Text_control_v3_19.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_19.Name = "Text_control_v3_19"
        Text_control_v3_19.Size = New Size(26, 19)
        Text_control_v3_19.TabIndex = 150
        Text_control_v3_19.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label106
        ' 
        Label106.AutoSize = True
        Label106.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label106.Location = New Point(13, 375)
        Label106.Margin = New Padding(2, 0, 2, 0)
        Label106.Name = "Label106"
        Label106.Size = New Size(24, 17)
        Label106.TabIndex = 147
        Label106.Text = "18"
        ' 
        ' Text_control_v3_18
        ' 
        Text_control_v3_18.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_18.Location = New Point(40, 375)
        Text_control_v3_18.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_18.Name = "Text_control_v3_18"
        Text_control_v3_18.Size = New Size(26, 19)
        Text_control_v3_18.TabIndex = 146
        Text_control_v3_18.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label107
        ' 
        Label107.AutoSize = True
        Label107.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label107.Location = New Point(13, 357)
        Label107.Margin = New Padding(2, 0, 2, 0)
        Label107.Name = "Label107"
        Label107.Size = New Size(24, 17)
        Label107.TabIndex = 143
        Label107.Text = "17"
        ' 
        ' Text_control_v3_17
        ' 
        Text_control_v3_17.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_17.Location = New Point(40, 357)
        Text_control_v3_17.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_17.Name = "Text_control_v3_17"
        Text_control_v3_17.Size = New Size(26, 19)
        Text_control_v3_17.TabIndex = 142
        Text_control_v3_17.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label108
        ' 
        Label108.AutoSize = True
        Label108.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label108.Location = New Point(13, 338)
        Label108.Margin = New Padding(2, 0, 2, 0)
        Label108.Name = "Label108"
        Label108.Size = New Size(24, 17)
        Label108.TabIndex = 139
        Label108.Text = "16"
        ' 
        ' Text_control_v3_16
        ' 
        Text_control_v3_16.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_16.Location = New Point(40, 338)
        Text_control_v3_16.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_16.Name = "Text_control_v3_16"
        Text_control_v3_16.Size = New Size(26, 19)
        Text_control_v3_16.TabIndex = 138
        Text_control_v3_16.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label109
        ' 
        Label109.AutoSize = True
        Label109.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label109.Location = New Point(13, 319)
        Label109.Margin = New Padding(2, 0, 2, 0)
        Label109.Name = "Label109"
        Label109.Size = New Size(24, 17)
        Label109.TabIndex = 135
        Label109.Text = "15"
        ' 
        ' Text_control_v3_15
        ' 
        Text_control_v3_15.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_15.Location = New Point(40, 319)
        Text_control_v3_15.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_15.Name = "Text_control_v3_15"
        Text_control_v3_15.Size = New Size(26, 19)
        Text_control_v3_15.TabIndex = 134
        Text_control_v3_15.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label110
        ' 
        Label110.AutoSize = True
        Label110.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label110.Location = New Point(13, 301)
        Label110.Margin = New Padding(2, 0, 2, 0)
        Label110.Name = "Label110"
        Label110.Size = New Size(24, 17)
        Label110.TabIndex = 131
        Label110.Text = "14"
        ' 
        ' Text_control_v3_14
        ' 
        Text_control_v3_14.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_14.Location = New Point(40, 301)
        Text_control_v3_14.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_14.Name = "Text_control_v3_14"
        Text_control_v3_14.Size = New Size(26, 19)
        Text_control_v3_14.TabIndex = 130
        Text_control_v3_14.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label111
        ' 
        Label111.AutoSize = True
        Label111.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label111.Location = New Point(13, 282)
        Label111.Margin = New Padding(2, 0, 2, 0)
        Label111.Name = "Label111"
        Label111.Size = New Size(24, 17)
        Label111.TabIndex = 127
        Label111.Text = "13"
        ' 
        ' Text_control_v3_13
        ' 
        Text_control_v3_13.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_13.Location = New Point(40, 282)
        Text_control_v3_13.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_13.Name = "Text_control_v3_13"
        Text_control_v3_13.Size = New Size(26, 19)
        Text_control_v3_13.TabIndex = 126
        Text_control_v3_13.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label112
        ' 
        Label112.AutoSize = True
        Label112.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label112.Location = New Point(13, 263)
        Label112.Margin = New Padding(2, 0, 2, 0)
        Label112.Name = "Label112"
        Label112.Size = New Size(24, 17)
        Label112.TabIndex = 123
        Label112.Text = "12"
        ' 
        ' Text_control_v3_12
        ' 
        Text_control_v3_12.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_12.Location = New Point(40, 263)
        Text_control_v3_12.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_12.Name = "Text_control_v3_12"
        Text_control_v3_12.Size = New Size(26, 19)
        Text_control_v3_12.TabIndex = 122
        Text_control_v3_12.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label113
        ' 
        Label113.AutoSize = True
        Label113.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label113.Location = New Point(13, 245)
        Label113.Margin = New Padding(2, 0, 2, 0)
        Label113.Name = "Label113"
        Label113.Size = New Size(24, 17)
        Label113.TabIndex = 119
        Label113.Text = "11"
        ' 
        ' Text_control_v3_11
        ' 
        Text_control_v3_11.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_11.Location = New Point(40, 245)
        Text_control_v3_11.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_11.Name = "Text_control_v3_11"
        Text_control_v3_11.Size = New Size(26, 19)
        Text_control_v3_11.TabIndex = 118
        Text_control_v3_11.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label114
        ' 
        Label114.AutoSize = True
        Label114.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label114.Location = New Point(13, 226)
        Label114.Margin = New Padding(2, 0, 2, 0)
        Label114.Name = "Label114"
        Label114.Size = New Size(24, 17)
        Label114.TabIndex = 115
        Label114.Text = "10"
        ' 
        ' Text_control_v3_10
        ' 
        Text_control_v3_10.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_10.Location = New Point(40, 226)
        Text_control_v3_10.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_10.Name = "Text_control_v3_10"
        Text_control_v3_10.Size = New Size(26, 19)
        Text_control_v3_10.TabIndex = 114
        Text_control_v3_10.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label115
        ' 
        Label115.AutoSize = True
        Label115.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label115.Location = New Point(13, 207)
        Label115.Margin = New Padding(2, 0, 2, 0)
        Label115.Name = "Label115"
        Label115.Size = New Size(24, 17)
        Label115.TabIndex = 111
        Label115.Text = "09"
        ' 
        ' Text_control_v3_09
        ' 
        Text_control_v3_09.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_09.Location = New Point(40, 207)
        Text_control_v3_09.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_09.Name = "Text_control_v3_09"
        Text_control_v3_09.Size = New Size(26, 19)
        Text_control_v3_09.TabIndex = 110
        Text_control_v3_09.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label116
        ' 
        Label116.AutoSize = True
        Label116.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label116.Location = New Point(13, 188)
        Label116.Margin = New Padding(2, 0, 2, 0)
        Label116.Name = "Label116"
        Label116.Size = New Size(24, 17)
        Label116.TabIndex = 107
        Label116.Text = "08"
        ' 
        ' Text_control_v3_08
        ' 
        Text_control_v3_08.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_08.Location = New Point(40, 188)
        Text_control_v3_08.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_08.Name = "Text_control_v3_08"
        Text_control_v3_08.Size = New Size(26, 19)
        Text_control_v3_08.TabIndex = 106
        Text_control_v3_08.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label117
        ' 
        Label117.AutoSize = True
        Label117.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label117.Location = New Point(13, 170)
        Label117.Margin = New Padding(2, 0, 2, 0)
        Label117.Name = "Label117"
        Label117.Size = New Size(24, 17)
        Label117.TabIndex = 103
        Label117.Text = "07"
        ' 
        ' Text_control_v3_07
        ' 
        Text_control_v3_07.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_07.Location = New Point(40, 170)
        Text_control_v3_07.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_07.Name = "Text_control_v3_07"
        Text_control_v3_07.Size = New Size(26, 19)
        Text_control_v3_07.TabIndex = 102
        Text_control_v3_07.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label118
        ' 
        Label118.AutoSize = True
        Label118.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label118.Location = New Point(13, 151)
        Label118.Margin = New Padding(2, 0, 2, 0)
        Label118.Name = "Label118"
        Label118.Size = New Size(24, 17)
        Label118.TabIndex = 99
        Label118.Text = "06"
        ' 
        ' Text_control_v3_06
        ' 
        Text_control_v3_06.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_06.Location = New Point(40, 151)
        Text_control_v3_06.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_06.Name = "Text_control_v3_06"
        Text_control_v3_06.Size = New Size(26, 19)
        Text_control_v3_06.TabIndex = 98
        Text_control_v3_06.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label119
        ' 
        Label119.AutoSize = True
        Label119.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label119.Location = New Point(13, 132)
        Label119.Margin = New Padding(2, 0, 2, 0)
        Label119.Name = "Label119"
        Label119.Size = New Size(24, 17)
        Label119.TabIndex = 95
        Label119.Text = "05"
        ' 
        ' Text_control_v3_05
        ' 
        Text_control_v3_05.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_05.Location = New Point(40, 132)
        Text_control_v3_05.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_05.Name = "Text_control_v3_05"
        Text_control_v3_05.Size = New Size(26, 19)
        Text_control_v3_05.TabIndex = 94
        Text_control_v3_05.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label120
        ' 
        Label120.AutoSize = True
        Label120.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label120.Location = New Point(13, 114)
        Label120.Margin = New Padding(2, 0, 2, 0)
        Label120.Name = "Label120"
        Label120.Size = New Size(24, 17)
        Label120.TabIndex = 91
        Label120.Text = "04"
        ' 
        ' Text_control_v3_04
        ' 
        Text_control_v3_04.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_04.Location = New Point(40, 114)
        Text_control_v3_04.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_04.Name = "Text_control_v3_04"
        Text_control_v3_04.Size = New Size(26, 19)
        Text_control_v3_04.TabIndex = 90
        Text_control_v3_04.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label121
        ' 
        Label121.AutoSize = True
        Label121.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label121.Location = New Point(13, 95)
        Label121.Margin = New Padding(2, 0, 2, 0)
        Label121.Name = "Label121"
        Label121.Size = New Size(24, 17)
        Label121.TabIndex = 87
        Label121.Text = "03"
        ' 
        ' Text_control_v3_03
        ' 
        Text_control_v3_03.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_03.Location = New Point(40, 95)
        Text_control_v3_03.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_03.Name = "Text_control_v3_03"
        Text_control_v3_03.Size = New Size(26, 19)
        Text_control_v3_03.TabIndex = 86
        Text_control_v3_03.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label122
        ' 
        Label122.AutoSize = True
        Label122.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label122.Location = New Point(13, 76)
        Label122.Margin = New Padding(2, 0, 2, 0)
        Label122.Name = "Label122"
        Label122.Size = New Size(24, 17)
        Label122.TabIndex = 83
        Label122.Text = "02"
        ' 
        ' Text_control_v3_02
        ' 
        Text_control_v3_02.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_02.Location = New Point(40, 76)
        Text_control_v3_02.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_02.Name = "Text_control_v3_02"
        Text_control_v3_02.Size = New Size(26, 19)
        Text_control_v3_02.TabIndex = 82
        Text_control_v3_02.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label123
        ' 
        Label123.AutoSize = True
        Label123.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label123.Location = New Point(13, 58)
        Label123.Margin = New Padding(2, 0, 2, 0)
        Label123.Name = "Label123"
        Label123.Size = New Size(24, 17)
        Label123.TabIndex = 79
        Label123.Text = "01"
        ' 
        ' Text_control_v3_01
        ' 
        Text_control_v3_01.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_01.Location = New Point(40, 58)
        Text_control_v3_01.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_01.Name = "Text_control_v3_01"
        Text_control_v3_01.Size = New Size(26, 19)
        Text_control_v3_01.TabIndex = 78
        Text_control_v3_01.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label124
        ' 
        Label124.AutoSize = True
        Label124.Font = New Font("Microsoft Sans Serif", 6F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label124.Location = New Point(8, 24)
        Label124.Margin = New Padding(2, 0, 2, 0)
        Label124.Name = "Label124"
        Label124.Size = New Size(26, 9)
        Label124.TabIndex = 75
        Label124.Text = "mL/s"
        ' 
        ' Label125
        ' 
        Label125.AutoSize = True
        Label125.Font = New Font("Microsoft Sans Serif", 10.2F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label125.Location = New Point(13, 39)
        Label125.Margin = New Padding(2, 0, 2, 0)
        Label125.Name = "Label125"
        Label125.Size = New Size(24, 17)
        Label125.TabIndex = 74
        Label125.Text = "00"
        ' 
        ' Text_control_v3_00
        ' 
        Text_control_v3_00.Font = New Font("Microsoft Sans Serif", 7.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Text_control_v3_00.Location = New Point(40, 39)
        Text_control_v3_00.Margin = New Padding(2, 3, 2, 3)
        Text_control_v3_00.Name = "Text_control_v3_00"
        Text_control_v3_00.Size = New Size(26, 19)
        Text_control_v3_00.TabIndex = 73
        Text_control_v3_00.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label126
        ' 
        Label126.AutoSize = True
        Label126.Font = New Font("Microsoft Sans Serif", 4.2F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label126.Location = New Point(38, 27)
        Label126.Margin = New Padding(2, 0, 2, 0)
        Label126.Name = "Label126"
        Label126.Size = New Size(32, 7)
        Label126.TabIndex = 64
        Label126.Text = "VALVE3"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(Text_control_B2_30)
        GroupBox2.Controls.Add(Text_control_P2_30)
        GroupBox2.Controls.Add(Label43)
        GroupBox2.Controls.Add(Text_control_v2_30)
        GroupBox2.Controls.Add(Text_control_B2_29)
        GroupBox2.Controls.Add(Text_control_P2_29)
        GroupBox2.Controls.Add(Label60)
        GroupBox2.Controls.Add(Text_control_v2_29)
        GroupBox2.Controls.Add(Text_control_B2_28)
        GroupBox2.Controls.Add(Text_control_P2_28)
        GroupBox2.Controls.Add(Label61)
        GroupBox2.Controls.Add(Text_control_v2_28)
        GroupBox2.Controls.Add(Text_control_B2_27)
        GroupBox2.Controls.Add(Text_control_P2_27)
        GroupBox2.Controls.Add(Label62)
        GroupBox2.Controls.Add(Text_control_v2_27)
        GroupBox2.Controls.Add(Text_control_B2_26)
        GroupBox2.Controls.Add(Text_control_P2_26)
        GroupBox2.Controls.Add(Label63)
        GroupBox2.Controls.Add(Text_control_v2_26)
        GroupBox2.Controls.Add(Text_control_B2_25)
        GroupBox2.Controls.Add(Text_control_P2_25)
        GroupBox2.Controls.Add(Label64)
        GroupBox2.Controls.Add(Text_control_v2_25)
        GroupBox2.Controls.Add(Text_control_B2_24)
        GroupBox2.Controls.Add(Text_control_P2_24)
        GroupBox2.Controls.Add(Label65)
        GroupBox2.Controls.Add(Text_control_v2_24)
        GroupBox2.Controls.Add(Text_control_B2_23)
        GroupBox2.Controls.Add(Text_control_P2_23)
        GroupBox2.Controls.Add(Label66)
        GroupBox2.Controls.Add(Text_control_v2_23)
        GroupBox2.Controls.Add(Text_control_B2_22)
        GroupBox2.Controls.Add(Text_control_P2_22)
        GroupBox2.Controls.Add(Label67)
        GroupBox2.Controls.Add(Text_control_v2_22)
        GroupBox2.Controls.Add(Text_control_B2_21)
        GroupBox2.Controls.Add(Text_control_P2_21)
        GroupBox2.Controls.Add(Label68)
        GroupBox2.Controls.Add(Text_control_v2_21)
        GroupBox2.Controls.Add(Text_control_B2_20)
        GroupBox2.Controls.Add(Text_control_P2_20)
    End Sub

End Class
