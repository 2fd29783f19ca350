Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeSettingAndSideBar()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Label134.AutoSize = True
        Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label134.Location = New System.Drawing.Point(207, 125)
        Label134.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(64, 17)
        Label134.TabIndex = 60
        Label134.Text = "DELAY/s"
        TextBox_semi_delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_semi_delay.Location = New System.Drawing.Point(210, 155)
        TextBox_semi_delay.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TextBox_semi_delay.Name = "TextBox_semi_delay"
        TextBox_semi_delay.Size = New System.Drawing.Size(109, 37)
        TextBox_semi_delay.TabIndex = 59
        TextBox_semi_delay.Text = "10"
        TextBox_semi_delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox_semi_flow3.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_semi_flow3.Location = New System.Drawing.Point(443, 74)
        TextBox_semi_flow3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TextBox_semi_flow3.Name = "TextBox_semi_flow3"
        TextBox_semi_flow3.Size = New System.Drawing.Size(109, 37)
        TextBox_semi_flow3.TabIndex = 46
        TextBox_semi_flow3.Text = "00"
        TextBox_semi_flow3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Button_start_semi_auto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_start_semi_auto.Location = New System.Drawing.Point(326, 150)
        Button_start_semi_auto.Name = "Button_start_semi_auto"
        Button_start_semi_auto.Size = New System.Drawing.Size(110, 42)
        Button_start_semi_auto.TabIndex = 40
        Button_start_semi_auto.Text = "START SEMI AUTO"
        Button_start_semi_auto.UseVisualStyleBackColor = True
        Button_stop_semi_auto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_stop_semi_auto.Location = New System.Drawing.Point(444, 150)
        Button_stop_semi_auto.Name = "Button_stop_semi_auto"
        Button_stop_semi_auto.Size = New System.Drawing.Size(108, 42)
        Button_stop_semi_auto.TabIndex = 41
        Button_stop_semi_auto.Text = "STOP SEMI AUTO"
        Button_stop_semi_auto.UseVisualStyleBackColor = True
        TextBox_semi_flow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_semi_flow1.Location = New System.Drawing.Point(210, 74)
        TextBox_semi_flow1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TextBox_semi_flow1.Name = "TextBox_semi_flow1"
        TextBox_semi_flow1.Size = New System.Drawing.Size(111, 37)
        TextBox_semi_flow1.TabIndex = 42
        TextBox_semi_flow1.Text = "00"
        TextBox_semi_flow1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox_semi_flow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_semi_flow2.Location = New System.Drawing.Point(328, 74)
        TextBox_semi_flow2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TextBox_semi_flow2.Name = "TextBox_semi_flow2"
        TextBox_semi_flow2.Size = New System.Drawing.Size(109, 37)
        TextBox_semi_flow2.TabIndex = 43
        TextBox_semi_flow2.Text = "00"
        TextBox_semi_flow2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label22.AutoSize = True
        Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.Location = New System.Drawing.Point(325, 46)
        Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(60, 17)
        Label22.TabIndex = 45
        Label22.Text = "FLOW 2"
        Label127.AutoSize = True
        Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label127.Location = New System.Drawing.Point(440, 46)
        Label127.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(60, 17)
        Label127.TabIndex = 47
        Label127.Text = "FLOW 3"
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(207, 46)
        Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(60, 17)
        Label21.TabIndex = 44
        Label21.Text = "FLOW 1"
        Label128.AutoSize = True
        Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label128.Location = New System.Drawing.Point(22, 15)
        Label128.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(144, 29)
        Label128.TabIndex = 37
        Label128.Text = "SEMI AUTO"
        Button_save_setting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_save_setting.Location = New System.Drawing.Point(460, 575)
        Button_save_setting.Name = "Button_save_setting"
        Button_save_setting.Size = New System.Drawing.Size(108, 42)
        Button_save_setting.TabIndex = 59
        Button_save_setting.Text = "SAVE"
        Button_save_setting.UseVisualStyleBackColor = True
        Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(78, Byte), Integer))
        Panel7.Controls.Add(Label136)
        Panel7.Controls.Add(Label135)
        Panel7.Controls.Add(Button_setting)
        Panel7.Controls.Add(Button_connect)
        Panel7.Controls.Add(Button_profile)
        Panel7.Controls.Add(Button_control)
        Panel7.Dock = System.Windows.Forms.DockStyle.Left
        Panel7.Location = New System.Drawing.Point(0, 54)
        Panel7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(188, 641)
        Panel7.TabIndex = 79
        Label136.AutoSize = True
        Label136.ForeColor = System.Drawing.Color.White
        Label136.Location = New System.Drawing.Point(2, 607)
        Label136.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(127, 13)
        Label136.TabIndex = 79
        Label136.Text = "FLOW CONTROL V1.0.4"
        Label135.AutoSize = True
        Label135.ForeColor = System.Drawing.Color.White
        Label135.Location = New System.Drawing.Point(2, 622)
        Label135.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(181, 13)
        Label135.TabIndex = 78
        Label135.Text = "Sample Instruments Co.,Ltd"
        Button_setting.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Button_setting.Dock = System.Windows.Forms.DockStyle.Top
        Button_setting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_setting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_setting.ForeColor = System.Drawing.Color.White
        Button_setting.Image = CType(resources.GetObject("Button_setting.Image"), System.Drawing.Image)
        Button_setting.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button_setting.Location = New System.Drawing.Point(0, 204)
        Button_setting.Margin = New System.Windows.Forms.Padding(1)
        Button_setting.Name = "Button_setting"
        Button_setting.Size = New System.Drawing.Size(188, 68)
        Button_setting.TabIndex = 5
        Button_setting.Text = "      Setting"
        Button_setting.UseVisualStyleBackColor = False
        Button_connect.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Button_connect.Dock = System.Windows.Forms.DockStyle.Top
        Button_connect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_connect.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_connect.ForeColor = System.Drawing.Color.White
        Button_connect.Image = CType(resources.GetObject("Button_connect.Image"), System.Drawing.Image)
        Button_connect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button_connect.Location = New System.Drawing.Point(0, 136)
        Button_connect.Margin = New System.Windows.Forms.Padding(1)
        Button_connect.Name = "Button_connect"
        Button_connect.Size = New System.Drawing.Size(188, 68)
        Button_connect.TabIndex = 4
        Button_connect.Text = "      CNT/REC"
        Button_connect.UseVisualStyleBackColor = False
        Button_profile.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(2, Byte), Integer))
        Button_profile.Dock = System.Windows.Forms.DockStyle.Top
        Button_profile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_profile.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_profile.ForeColor = System.Drawing.Color.White
        Button_profile.Image = CType(resources.GetObject("Button_profile.Image"), System.Drawing.Image)
        Button_profile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button_profile.Location = New System.Drawing.Point(0, 68)
        Button_profile.Margin = New System.Windows.Forms.Padding(1)
        Button_profile.Name = "Button_profile"
        Button_profile.Size = New System.Drawing.Size(188, 68)
        Button_profile.TabIndex = 3
        Button_profile.Text = "      Profile"
        Button_profile.UseVisualStyleBackColor = False
        Button_control.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(191, Byte), Integer))
        Button_control.Dock = System.Windows.Forms.DockStyle.Top
        Button_control.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button_control.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button_control.ForeColor = System.Drawing.Color.White
        Button_control.Image = CType(resources.GetObject("Button_control.Image"), System.Drawing.Image)
        Button_control.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Button_control.Location = New System.Drawing.Point(0, 0)
        Button_control.Margin = New System.Windows.Forms.Padding(1)
        Button_control.Name = "Button_control"
        Button_control.Size = New System.Drawing.Size(188, 68)
        Button_control.TabIndex = 1
        Button_control.Text = "      Control"
        Button_control.UseVisualStyleBackColor = False
        AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(806, 695)
        Controls.Add(Panel7)
        Controls.Add(Panel_top)
        Controls.Add(Panel_setting)
        Controls.Add(Panel_profile)
        Controls.Add(Panel_display)
        Controls.Add(Panel_connect)
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        MaximizeBox = False
        MinimizeBox = False
        Name = "Form1"
        Text = "FLOW CONTROL 1.0.3"
        Panel_control.ResumeLayout(False)
        Panel_control.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        CType(TrackBarV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBarV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBarV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBarP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBarP1, System.ComponentModel.ISupportInitialize).EndInit()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        CType(TrackBar_bypass1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar_bypass2, System.ComponentModel.ISupportInitialize).EndInit()
        Panel_display.ResumeLayout(False)
        Panel_connect.ResumeLayout(False)
        Panel_connect.PerformLayout()
        Panel_profile.ResumeLayout(False)
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Panel_top.ResumeLayout(False)
        Panel_top.PerformLayout()
        Panel_setting.ResumeLayout(False)
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        ResumeLayout(False)

    End Sub

End Class
