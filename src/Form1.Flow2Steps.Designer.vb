Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeFlow2Steps()
        Me.GroupBox2.Controls.Add(Me.Label69)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_20)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_19)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_19)
        Me.GroupBox2.Controls.Add(Me.Label70)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_19)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_18)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_18)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_18)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_17)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_17)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_17)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_16)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_16)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_16)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_15)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_15)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_15)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_14)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_14)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_14)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_13)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_13)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_13)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_12)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_12)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_12)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_11)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_11)
        Me.GroupBox2.Controls.Add(Me.Label78)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_11)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_10)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_10)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_10)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_09)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_09)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_09)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_08)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_08)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_08)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_07)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_07)
        Me.GroupBox2.Controls.Add(Me.Label82)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_07)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_06)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_06)
        Me.GroupBox2.Controls.Add(Me.Label83)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_06)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_05)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_05)
        Me.GroupBox2.Controls.Add(Me.Label84)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_05)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_04)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_04)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_04)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_03)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_03)
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_03)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_02)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_02)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_02)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_01)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_01)
        Me.GroupBox2.Controls.Add(Me.Label88)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_01)
        Me.GroupBox2.Controls.Add(Me.Label89)
        Me.GroupBox2.Controls.Add(Me.Text_control_B2_00)
        Me.GroupBox2.Controls.Add(Me.Text_control_P2_00)
        Me.GroupBox2.Controls.Add(Me.Label90)
        Me.GroupBox2.Controls.Add(Me.Text_control_v2_00)
        Me.GroupBox2.Controls.Add(Me.Label91)
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Controls.Add(Me.Label93)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Olive
        Me.GroupBox2.Location = New System.Drawing.Point(136, 2)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(129, 623)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "FLOW2"
        'Text_control_B2_30
        Me.Text_control_B2_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_30.Location = New System.Drawing.Point(98, 600)
        Me.Text_control_B2_30.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_30.Name = "Text_control_B2_30"
        Me.Text_control_B2_30.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_30.TabIndex = 193
        Me.Text_control_B2_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_30
        Me.Text_control_P2_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_30.Location = New System.Drawing.Point(69, 600)
        Me.Text_control_P2_30.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_30.Name = "Text_control_P2_30"
        Me.Text_control_P2_30.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_30.TabIndex = 192
        Me.Text_control_P2_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(13, 600)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 17)
        Me.Label43.TabIndex = 195
        Me.Label43.Text = "30"
        'Text_control_v2_30
        Me.Text_control_v2_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_30.Location = New System.Drawing.Point(40, 600)
        Me.Text_control_v2_30.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_30.Name = "Text_control_v2_30"
        Me.Text_control_v2_30.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_30.TabIndex = 194
        Me.Text_control_v2_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_29
        Me.Text_control_B2_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_29.Location = New System.Drawing.Point(98, 581)
        Me.Text_control_B2_29.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_29.Name = "Text_control_B2_29"
        Me.Text_control_B2_29.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_29.TabIndex = 189
        Me.Text_control_B2_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_29
        Me.Text_control_P2_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_29.Location = New System.Drawing.Point(69, 581)
        Me.Text_control_P2_29.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_29.Name = "Text_control_P2_29"
        Me.Text_control_P2_29.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_29.TabIndex = 188
        Me.Text_control_P2_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(13, 581)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(24, 17)
        Me.Label60.TabIndex = 191
        Me.Label60.Text = "29"
        'Text_control_v2_29
        Me.Text_control_v2_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_29.Location = New System.Drawing.Point(40, 581)
        Me.Text_control_v2_29.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_29.Name = "Text_control_v2_29"
        Me.Text_control_v2_29.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_29.TabIndex = 190
        Me.Text_control_v2_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_28
        Me.Text_control_B2_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_28.Location = New System.Drawing.Point(98, 562)
        Me.Text_control_B2_28.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_28.Name = "Text_control_B2_28"
        Me.Text_control_B2_28.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_28.TabIndex = 185
        Me.Text_control_B2_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_28
        Me.Text_control_P2_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_28.Location = New System.Drawing.Point(69, 562)
        Me.Text_control_P2_28.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_28.Name = "Text_control_P2_28"
        Me.Text_control_P2_28.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_28.TabIndex = 184
        Me.Text_control_P2_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(13, 562)
        Me.Label61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(24, 17)
        Me.Label61.TabIndex = 187
        Me.Label61.Text = "28"
        'Text_control_v2_28
        Me.Text_control_v2_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_28.Location = New System.Drawing.Point(40, 562)
        Me.Text_control_v2_28.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_28.Name = "Text_control_v2_28"
        Me.Text_control_v2_28.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_28.TabIndex = 186
        Me.Text_control_v2_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_27
        Me.Text_control_B2_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_27.Location = New System.Drawing.Point(98, 544)
        Me.Text_control_B2_27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_27.Name = "Text_control_B2_27"
        Me.Text_control_B2_27.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_27.TabIndex = 181
        Me.Text_control_B2_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_27
        Me.Text_control_P2_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_27.Location = New System.Drawing.Point(69, 544)
        Me.Text_control_P2_27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_27.Name = "Text_control_P2_27"
        Me.Text_control_P2_27.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_27.TabIndex = 180
        Me.Text_control_P2_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(13, 544)
        Me.Label62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(24, 17)
        Me.Label62.TabIndex = 183
        Me.Label62.Text = "27"
        'Text_control_v2_27
        Me.Text_control_v2_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_27.Location = New System.Drawing.Point(40, 544)
        Me.Text_control_v2_27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_27.Name = "Text_control_v2_27"
        Me.Text_control_v2_27.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_27.TabIndex = 182
        Me.Text_control_v2_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_26
        Me.Text_control_B2_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_26.Location = New System.Drawing.Point(98, 525)
        Me.Text_control_B2_26.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_26.Name = "Text_control_B2_26"
        Me.Text_control_B2_26.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_26.TabIndex = 177
        Me.Text_control_B2_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_26
        Me.Text_control_P2_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_26.Location = New System.Drawing.Point(69, 525)
        Me.Text_control_P2_26.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_26.Name = "Text_control_P2_26"
        Me.Text_control_P2_26.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_26.TabIndex = 176
        Me.Text_control_P2_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(13, 525)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(24, 17)
        Me.Label63.TabIndex = 179
        Me.Label63.Text = "26"
        'Text_control_v2_26
        Me.Text_control_v2_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_26.Location = New System.Drawing.Point(40, 525)
        Me.Text_control_v2_26.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_26.Name = "Text_control_v2_26"
        Me.Text_control_v2_26.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_26.TabIndex = 178
        Me.Text_control_v2_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_25
        Me.Text_control_B2_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_25.Location = New System.Drawing.Point(98, 506)
        Me.Text_control_B2_25.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_25.Name = "Text_control_B2_25"
        Me.Text_control_B2_25.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_25.TabIndex = 173
        Me.Text_control_B2_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_25
        Me.Text_control_P2_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_25.Location = New System.Drawing.Point(69, 506)
        Me.Text_control_P2_25.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_25.Name = "Text_control_P2_25"
        Me.Text_control_P2_25.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_25.TabIndex = 172
        Me.Text_control_P2_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label64
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(13, 506)
        Me.Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(24, 17)
        Me.Label64.TabIndex = 175
        Me.Label64.Text = "25"
        'Text_control_v2_25
        Me.Text_control_v2_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_25.Location = New System.Drawing.Point(40, 506)
        Me.Text_control_v2_25.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_25.Name = "Text_control_v2_25"
        Me.Text_control_v2_25.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_25.TabIndex = 174
        Me.Text_control_v2_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_24
        Me.Text_control_B2_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_24.Location = New System.Drawing.Point(98, 488)
        Me.Text_control_B2_24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_24.Name = "Text_control_B2_24"
        Me.Text_control_B2_24.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_24.TabIndex = 169
        Me.Text_control_B2_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_24
        Me.Text_control_P2_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_24.Location = New System.Drawing.Point(69, 488)
        Me.Text_control_P2_24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_24.Name = "Text_control_P2_24"
        Me.Text_control_P2_24.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_24.TabIndex = 168
        Me.Text_control_P2_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(13, 488)
        Me.Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(24, 17)
        Me.Label65.TabIndex = 171
        Me.Label65.Text = "24"
        'Text_control_v2_24
        Me.Text_control_v2_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_24.Location = New System.Drawing.Point(40, 488)
        Me.Text_control_v2_24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_24.Name = "Text_control_v2_24"
        Me.Text_control_v2_24.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_24.TabIndex = 170
        Me.Text_control_v2_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_23
        Me.Text_control_B2_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_23.Location = New System.Drawing.Point(98, 469)
        Me.Text_control_B2_23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_23.Name = "Text_control_B2_23"
        Me.Text_control_B2_23.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_23.TabIndex = 165
        Me.Text_control_B2_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_23
        Me.Text_control_P2_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_23.Location = New System.Drawing.Point(69, 469)
        Me.Text_control_P2_23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_23.Name = "Text_control_P2_23"
        Me.Text_control_P2_23.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_23.TabIndex = 164
        Me.Text_control_P2_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(13, 469)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(24, 17)
        Me.Label66.TabIndex = 167
        Me.Label66.Text = "23"
        'Text_control_v2_23
        Me.Text_control_v2_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_23.Location = New System.Drawing.Point(40, 469)
        Me.Text_control_v2_23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_23.Name = "Text_control_v2_23"
        Me.Text_control_v2_23.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_23.TabIndex = 166
        Me.Text_control_v2_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_22
        Me.Text_control_B2_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_22.Location = New System.Drawing.Point(98, 450)
        Me.Text_control_B2_22.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_22.Name = "Text_control_B2_22"
        Me.Text_control_B2_22.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_22.TabIndex = 161
        Me.Text_control_B2_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_22
        Me.Text_control_P2_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_22.Location = New System.Drawing.Point(69, 450)
        Me.Text_control_P2_22.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_22.Name = "Text_control_P2_22"
        Me.Text_control_P2_22.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_22.TabIndex = 160
        Me.Text_control_P2_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(13, 450)
        Me.Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(24, 17)
        Me.Label67.TabIndex = 163
        Me.Label67.Text = "22"
        'Text_control_v2_22
        Me.Text_control_v2_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_22.Location = New System.Drawing.Point(40, 450)
        Me.Text_control_v2_22.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_22.Name = "Text_control_v2_22"
        Me.Text_control_v2_22.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_22.TabIndex = 162
        Me.Text_control_v2_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_21
        Me.Text_control_B2_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_21.Location = New System.Drawing.Point(98, 431)
        Me.Text_control_B2_21.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_21.Name = "Text_control_B2_21"
        Me.Text_control_B2_21.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_21.TabIndex = 157
        Me.Text_control_B2_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_21
        Me.Text_control_P2_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_21.Location = New System.Drawing.Point(69, 431)
        Me.Text_control_P2_21.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_21.Name = "Text_control_P2_21"
        Me.Text_control_P2_21.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_21.TabIndex = 156
        Me.Text_control_P2_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(13, 431)
        Me.Label68.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(24, 17)
        Me.Label68.TabIndex = 159
        Me.Label68.Text = "21"
        'Text_control_v2_21
        Me.Text_control_v2_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_21.Location = New System.Drawing.Point(40, 431)
        Me.Text_control_v2_21.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_21.Name = "Text_control_v2_21"
        Me.Text_control_v2_21.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_21.TabIndex = 158
        Me.Text_control_v2_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_20
        Me.Text_control_B2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_20.Location = New System.Drawing.Point(98, 413)
        Me.Text_control_B2_20.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_20.Name = "Text_control_B2_20"
        Me.Text_control_B2_20.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_20.TabIndex = 153
        Me.Text_control_B2_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_20
        Me.Text_control_P2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_20.Location = New System.Drawing.Point(69, 413)
        Me.Text_control_P2_20.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_20.Name = "Text_control_P2_20"
        Me.Text_control_P2_20.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_20.TabIndex = 152
        Me.Text_control_P2_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(13, 413)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(24, 17)
        Me.Label69.TabIndex = 155
        Me.Label69.Text = "20"
        'Text_control_v2_20
        Me.Text_control_v2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_20.Location = New System.Drawing.Point(40, 413)
        Me.Text_control_v2_20.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_20.Name = "Text_control_v2_20"
        Me.Text_control_v2_20.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_20.TabIndex = 154
        Me.Text_control_v2_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_19
        Me.Text_control_B2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_19.Location = New System.Drawing.Point(98, 394)
        Me.Text_control_B2_19.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_19.Name = "Text_control_B2_19"
        Me.Text_control_B2_19.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_19.TabIndex = 149
        Me.Text_control_B2_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_19
        Me.Text_control_P2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_19.Location = New System.Drawing.Point(69, 394)
        Me.Text_control_P2_19.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_19.Name = "Text_control_P2_19"
        Me.Text_control_P2_19.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_19.TabIndex = 148
        Me.Text_control_P2_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(13, 394)
        Me.Label70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(24, 17)
        Me.Label70.TabIndex = 151
        Me.Label70.Text = "19"
        'Text_control_v2_19
        Me.Text_control_v2_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_19.Location = New System.Drawing.Point(40, 394)
        Me.Text_control_v2_19.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_19.Name = "Text_control_v2_19"
        Me.Text_control_v2_19.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_19.TabIndex = 150
        Me.Text_control_v2_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_18
        Me.Text_control_B2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_18.Location = New System.Drawing.Point(98, 375)
        Me.Text_control_B2_18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_18.Name = "Text_control_B2_18"
        Me.Text_control_B2_18.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_18.TabIndex = 145
        Me.Text_control_B2_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_18
        Me.Text_control_P2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_18.Location = New System.Drawing.Point(69, 375)
        Me.Text_control_P2_18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_18.Name = "Text_control_P2_18"
        Me.Text_control_P2_18.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_18.TabIndex = 144
        Me.Text_control_P2_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(13, 375)
        Me.Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 17)
        Me.Label71.TabIndex = 147
        Me.Label71.Text = "18"
        'Text_control_v2_18
        Me.Text_control_v2_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_18.Location = New System.Drawing.Point(40, 375)
        Me.Text_control_v2_18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_18.Name = "Text_control_v2_18"
        Me.Text_control_v2_18.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_18.TabIndex = 146
        Me.Text_control_v2_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_17
        Me.Text_control_B2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_17.Location = New System.Drawing.Point(98, 357)
        Me.Text_control_B2_17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_17.Name = "Text_control_B2_17"
        Me.Text_control_B2_17.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_17.TabIndex = 141
        Me.Text_control_B2_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_17
        Me.Text_control_P2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_17.Location = New System.Drawing.Point(69, 357)
        Me.Text_control_P2_17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_17.Name = "Text_control_P2_17"
        Me.Text_control_P2_17.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_17.TabIndex = 140
        Me.Text_control_P2_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(13, 357)
        Me.Label72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(24, 17)
        Me.Label72.TabIndex = 143
        Me.Label72.Text = "17"
        'Text_control_v2_17
        Me.Text_control_v2_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_17.Location = New System.Drawing.Point(40, 357)
        Me.Text_control_v2_17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_17.Name = "Text_control_v2_17"
        Me.Text_control_v2_17.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_17.TabIndex = 142
        Me.Text_control_v2_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_16
        Me.Text_control_B2_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_16.Location = New System.Drawing.Point(98, 338)
        Me.Text_control_B2_16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_16.Name = "Text_control_B2_16"
        Me.Text_control_B2_16.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_16.TabIndex = 137
        Me.Text_control_B2_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_16
        Me.Text_control_P2_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_16.Location = New System.Drawing.Point(69, 338)
        Me.Text_control_P2_16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_16.Name = "Text_control_P2_16"
        Me.Text_control_P2_16.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_16.TabIndex = 136
        Me.Text_control_P2_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(13, 338)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(24, 17)
        Me.Label73.TabIndex = 139
        Me.Label73.Text = "16"
        'Text_control_v2_16
        Me.Text_control_v2_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_16.Location = New System.Drawing.Point(40, 338)
        Me.Text_control_v2_16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_16.Name = "Text_control_v2_16"
        Me.Text_control_v2_16.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_16.TabIndex = 138
        Me.Text_control_v2_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_15
        Me.Text_control_B2_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_15.Location = New System.Drawing.Point(98, 319)
        Me.Text_control_B2_15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_15.Name = "Text_control_B2_15"
        Me.Text_control_B2_15.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_15.TabIndex = 133
        Me.Text_control_B2_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_15
        Me.Text_control_P2_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_15.Location = New System.Drawing.Point(69, 319)
        Me.Text_control_P2_15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_15.Name = "Text_control_P2_15"
        Me.Text_control_P2_15.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_15.TabIndex = 132
        Me.Text_control_P2_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(13, 319)
        Me.Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(24, 17)
        Me.Label74.TabIndex = 135
        Me.Label74.Text = "15"
        'Text_control_v2_15
        Me.Text_control_v2_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_15.Location = New System.Drawing.Point(40, 319)
        Me.Text_control_v2_15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_15.Name = "Text_control_v2_15"
        Me.Text_control_v2_15.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_15.TabIndex = 134
        Me.Text_control_v2_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_14
        Me.Text_control_B2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_14.Location = New System.Drawing.Point(98, 301)
        Me.Text_control_B2_14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_14.Name = "Text_control_B2_14"
        Me.Text_control_B2_14.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_14.TabIndex = 129
        Me.Text_control_B2_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_14
        Me.Text_control_P2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_14.Location = New System.Drawing.Point(69, 301)
        Me.Text_control_P2_14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_14.Name = "Text_control_P2_14"
        Me.Text_control_P2_14.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_14.TabIndex = 128
        Me.Text_control_P2_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(13, 301)
        Me.Label75.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(24, 17)
        Me.Label75.TabIndex = 131
        Me.Label75.Text = "14"
        'Text_control_v2_14
        Me.Text_control_v2_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_14.Location = New System.Drawing.Point(40, 301)
        Me.Text_control_v2_14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_14.Name = "Text_control_v2_14"
        Me.Text_control_v2_14.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_14.TabIndex = 130
        Me.Text_control_v2_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_13
        Me.Text_control_B2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_13.Location = New System.Drawing.Point(98, 282)
        Me.Text_control_B2_13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_13.Name = "Text_control_B2_13"
        Me.Text_control_B2_13.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_13.TabIndex = 125
        Me.Text_control_B2_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_13
        Me.Text_control_P2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_13.Location = New System.Drawing.Point(69, 282)
        Me.Text_control_P2_13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_13.Name = "Text_control_P2_13"
        Me.Text_control_P2_13.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_13.TabIndex = 124
        Me.Text_control_P2_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(13, 282)
        Me.Label76.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(24, 17)
        Me.Label76.TabIndex = 127
        Me.Label76.Text = "13"
        'Text_control_v2_13
        Me.Text_control_v2_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_13.Location = New System.Drawing.Point(40, 282)
        Me.Text_control_v2_13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_13.Name = "Text_control_v2_13"
        Me.Text_control_v2_13.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_13.TabIndex = 126
        Me.Text_control_v2_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_12
        Me.Text_control_B2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_12.Location = New System.Drawing.Point(98, 263)
        Me.Text_control_B2_12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_12.Name = "Text_control_B2_12"
        Me.Text_control_B2_12.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_12.TabIndex = 121
        Me.Text_control_B2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_12
        Me.Text_control_P2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_12.Location = New System.Drawing.Point(69, 263)
        Me.Text_control_P2_12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_12.Name = "Text_control_P2_12"
        Me.Text_control_P2_12.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_12.TabIndex = 120
        Me.Text_control_P2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(13, 263)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(24, 17)
        Me.Label77.TabIndex = 123
        Me.Label77.Text = "12"
        'Text_control_v2_12
        Me.Text_control_v2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_12.Location = New System.Drawing.Point(40, 263)
        Me.Text_control_v2_12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_12.Name = "Text_control_v2_12"
        Me.Text_control_v2_12.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_12.TabIndex = 122
        Me.Text_control_v2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_11
        Me.Text_control_B2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_11.Location = New System.Drawing.Point(98, 245)
        Me.Text_control_B2_11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_11.Name = "Text_control_B2_11"
        Me.Text_control_B2_11.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_11.TabIndex = 117
        Me.Text_control_B2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_11
        Me.Text_control_P2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_11.Location = New System.Drawing.Point(69, 245)
        Me.Text_control_P2_11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_11.Name = "Text_control_P2_11"
        Me.Text_control_P2_11.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_11.TabIndex = 116
        Me.Text_control_P2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(13, 245)
        Me.Label78.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(24, 17)
        Me.Label78.TabIndex = 119
        Me.Label78.Text = "11"
        'Text_control_v2_11
        Me.Text_control_v2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_11.Location = New System.Drawing.Point(40, 245)
        Me.Text_control_v2_11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_11.Name = "Text_control_v2_11"
        Me.Text_control_v2_11.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_11.TabIndex = 118
        Me.Text_control_v2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_10
        Me.Text_control_B2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_10.Location = New System.Drawing.Point(98, 226)
        Me.Text_control_B2_10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_10.Name = "Text_control_B2_10"
        Me.Text_control_B2_10.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_10.TabIndex = 113
        Me.Text_control_B2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_10
        Me.Text_control_P2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_10.Location = New System.Drawing.Point(69, 226)
        Me.Text_control_P2_10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_10.Name = "Text_control_P2_10"
        Me.Text_control_P2_10.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_10.TabIndex = 112
        Me.Text_control_P2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label79
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(13, 226)
        Me.Label79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(24, 17)
        Me.Label79.TabIndex = 115
        Me.Label79.Text = "10"
        'Text_control_v2_10
        Me.Text_control_v2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_10.Location = New System.Drawing.Point(40, 226)
        Me.Text_control_v2_10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_10.Name = "Text_control_v2_10"
        Me.Text_control_v2_10.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_10.TabIndex = 114
        Me.Text_control_v2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_09
        Me.Text_control_B2_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_09.Location = New System.Drawing.Point(98, 207)
        Me.Text_control_B2_09.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_09.Name = "Text_control_B2_09"
        Me.Text_control_B2_09.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_09.TabIndex = 109
        Me.Text_control_B2_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_09
        Me.Text_control_P2_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_09.Location = New System.Drawing.Point(69, 207)
        Me.Text_control_P2_09.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_09.Name = "Text_control_P2_09"
        Me.Text_control_P2_09.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_09.TabIndex = 108
        Me.Text_control_P2_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(13, 207)
        Me.Label80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(24, 17)
        Me.Label80.TabIndex = 111
        Me.Label80.Text = "09"
        'Text_control_v2_09
        Me.Text_control_v2_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_09.Location = New System.Drawing.Point(40, 207)
        Me.Text_control_v2_09.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_09.Name = "Text_control_v2_09"
        Me.Text_control_v2_09.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_09.TabIndex = 110
        Me.Text_control_v2_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_08
        Me.Text_control_B2_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_08.Location = New System.Drawing.Point(98, 188)
        Me.Text_control_B2_08.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_08.Name = "Text_control_B2_08"
        Me.Text_control_B2_08.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_08.TabIndex = 105
        Me.Text_control_B2_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_08
        Me.Text_control_P2_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_08.Location = New System.Drawing.Point(69, 188)
        Me.Text_control_P2_08.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_08.Name = "Text_control_P2_08"
        Me.Text_control_P2_08.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_08.TabIndex = 104
        Me.Text_control_P2_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(13, 188)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(24, 17)
        Me.Label81.TabIndex = 107
        Me.Label81.Text = "08"
        'Text_control_v2_08
        Me.Text_control_v2_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_08.Location = New System.Drawing.Point(40, 188)
        Me.Text_control_v2_08.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_08.Name = "Text_control_v2_08"
        Me.Text_control_v2_08.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_08.TabIndex = 106
        Me.Text_control_v2_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_B2_07
        Me.Text_control_B2_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_07.Location = New System.Drawing.Point(98, 170)
        Me.Text_control_B2_07.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_07.Name = "Text_control_B2_07"
        Me.Text_control_B2_07.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_07.TabIndex = 101
        Me.Text_control_B2_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Text_control_P2_07
        Me.Text_control_P2_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_07.Location = New System.Drawing.Point(69, 170)
        Me.Text_control_P2_07.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_07.Name = "Text_control_P2_07"
        Me.Text_control_P2_07.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_07.TabIndex = 100
        Me.Text_control_P2_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label82
        Me.Label82.AutoSize = True
    End Sub

End Class
