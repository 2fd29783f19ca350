Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeFlow1StepsAndSetting()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label58.Text = "17"
        Me.Text_control_v1_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_17.Location = New System.Drawing.Point(40, 357)
        Me.Text_control_v1_17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_17.Name = "Text_control_v1_17"
        Me.Text_control_v1_17.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_17.TabIndex = 142
        Me.Text_control_v1_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_16
        '
        Me.Text_control_B1_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_16.Location = New System.Drawing.Point(98, 338)
        Me.Text_control_B1_16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_16.Name = "Text_control_B1_16"
        Me.Text_control_B1_16.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_16.TabIndex = 137
        Me.Text_control_B1_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_16
        '
        Me.Text_control_P1_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_16.Location = New System.Drawing.Point(69, 338)
        Me.Text_control_P1_16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_16.Name = "Text_control_P1_16"
        Me.Text_control_P1_16.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_16.TabIndex = 136
        Me.Text_control_P1_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(13, 338)
        Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 17)
        Me.Label59.TabIndex = 139
        Me.Label59.Text = "16"
        '
        'Text_control_v1_16
        '
        Me.Text_control_v1_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_16.Location = New System.Drawing.Point(40, 338)
        Me.Text_control_v1_16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_16.Name = "Text_control_v1_16"
        Me.Text_control_v1_16.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_16.TabIndex = 138
        Me.Text_control_v1_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_15
        '
        Me.Text_control_B1_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_15.Location = New System.Drawing.Point(98, 319)
        Me.Text_control_B1_15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_15.Name = "Text_control_B1_15"
        Me.Text_control_B1_15.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_15.TabIndex = 133
        Me.Text_control_B1_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_15
        '
        Me.Text_control_P1_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_15.Location = New System.Drawing.Point(69, 319)
        Me.Text_control_P1_15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_15.Name = "Text_control_P1_15"
        Me.Text_control_P1_15.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_15.TabIndex = 132
        Me.Text_control_P1_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(13, 319)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 17)
        Me.Label35.TabIndex = 135
        Me.Label35.Text = "15"
        '
        'Text_control_v1_15
        '
        Me.Text_control_v1_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_15.Location = New System.Drawing.Point(40, 319)
        Me.Text_control_v1_15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_15.Name = "Text_control_v1_15"
        Me.Text_control_v1_15.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_15.TabIndex = 134
        Me.Text_control_v1_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_14
        '
        Me.Text_control_B1_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_14.Location = New System.Drawing.Point(98, 301)
        Me.Text_control_B1_14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_14.Name = "Text_control_B1_14"
        Me.Text_control_B1_14.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_14.TabIndex = 129
        Me.Text_control_B1_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_14
        '
        Me.Text_control_P1_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_14.Location = New System.Drawing.Point(69, 301)
        Me.Text_control_P1_14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_14.Name = "Text_control_P1_14"
        Me.Text_control_P1_14.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_14.TabIndex = 128
        Me.Text_control_P1_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(13, 301)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 17)
        Me.Label36.TabIndex = 131
        Me.Label36.Text = "14"
        '
        'Text_control_v1_14
        '
        Me.Text_control_v1_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_14.Location = New System.Drawing.Point(40, 301)
        Me.Text_control_v1_14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_14.Name = "Text_control_v1_14"
        Me.Text_control_v1_14.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_14.TabIndex = 130
        Me.Text_control_v1_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_13
        '
        Me.Text_control_B1_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_13.Location = New System.Drawing.Point(98, 282)
        Me.Text_control_B1_13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_13.Name = "Text_control_B1_13"
        Me.Text_control_B1_13.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_13.TabIndex = 125
        Me.Text_control_B1_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_13
        '
        Me.Text_control_P1_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_13.Location = New System.Drawing.Point(69, 282)
        Me.Text_control_P1_13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_13.Name = "Text_control_P1_13"
        Me.Text_control_P1_13.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_13.TabIndex = 124
        Me.Text_control_P1_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(13, 282)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 17)
        Me.Label37.TabIndex = 127
        Me.Label37.Text = "13"
        '
        'Text_control_v1_13
        '
        Me.Text_control_v1_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_13.Location = New System.Drawing.Point(40, 282)
        Me.Text_control_v1_13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_13.Name = "Text_control_v1_13"
        Me.Text_control_v1_13.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_13.TabIndex = 126
        Me.Text_control_v1_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_12
        '
        Me.Text_control_B1_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_12.Location = New System.Drawing.Point(98, 263)
        Me.Text_control_B1_12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_12.Name = "Text_control_B1_12"
        Me.Text_control_B1_12.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_12.TabIndex = 121
        Me.Text_control_B1_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_12
        '
        Me.Text_control_P1_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_12.Location = New System.Drawing.Point(69, 263)
        Me.Text_control_P1_12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_12.Name = "Text_control_P1_12"
        Me.Text_control_P1_12.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_12.TabIndex = 120
        Me.Text_control_P1_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(13, 263)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 17)
        Me.Label38.TabIndex = 123
        Me.Label38.Text = "12"
        '
        'Text_control_v1_12
        '
        Me.Text_control_v1_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_12.Location = New System.Drawing.Point(40, 263)
        Me.Text_control_v1_12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_12.Name = "Text_control_v1_12"
        Me.Text_control_v1_12.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_12.TabIndex = 122
        Me.Text_control_v1_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_11
        '
        Me.Text_control_B1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_11.Location = New System.Drawing.Point(98, 245)
        Me.Text_control_B1_11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_11.Name = "Text_control_B1_11"
        Me.Text_control_B1_11.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_11.TabIndex = 117
        Me.Text_control_B1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_11
        '
        Me.Text_control_P1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_11.Location = New System.Drawing.Point(69, 245)
        Me.Text_control_P1_11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_11.Name = "Text_control_P1_11"
        Me.Text_control_P1_11.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_11.TabIndex = 116
        Me.Text_control_P1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(13, 245)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 17)
        Me.Label39.TabIndex = 119
        Me.Label39.Text = "11"
        '
        'Text_control_v1_11
        '
        Me.Text_control_v1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_11.Location = New System.Drawing.Point(40, 245)
        Me.Text_control_v1_11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_11.Name = "Text_control_v1_11"
        Me.Text_control_v1_11.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_11.TabIndex = 118
        Me.Text_control_v1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_10
        '
        Me.Text_control_B1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_10.Location = New System.Drawing.Point(98, 226)
        Me.Text_control_B1_10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_10.Name = "Text_control_B1_10"
        Me.Text_control_B1_10.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_10.TabIndex = 113
        Me.Text_control_B1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_10
        '
        Me.Text_control_P1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_10.Location = New System.Drawing.Point(69, 226)
        Me.Text_control_P1_10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_10.Name = "Text_control_P1_10"
        Me.Text_control_P1_10.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_10.TabIndex = 112
        Me.Text_control_P1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(13, 226)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 17)
        Me.Label40.TabIndex = 115
        Me.Label40.Text = "10"
        '
        'Text_control_v1_10
        '
        Me.Text_control_v1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_10.Location = New System.Drawing.Point(40, 226)
        Me.Text_control_v1_10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_10.Name = "Text_control_v1_10"
        Me.Text_control_v1_10.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_10.TabIndex = 114
        Me.Text_control_v1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_09
        '
        Me.Text_control_B1_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_09.Location = New System.Drawing.Point(98, 207)
        Me.Text_control_B1_09.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_09.Name = "Text_control_B1_09"
        Me.Text_control_B1_09.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_09.TabIndex = 109
        Me.Text_control_B1_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_09
        '
        Me.Text_control_P1_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_09.Location = New System.Drawing.Point(69, 207)
        Me.Text_control_P1_09.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_09.Name = "Text_control_P1_09"
        Me.Text_control_P1_09.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_09.TabIndex = 108
        Me.Text_control_P1_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(13, 207)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 17)
        Me.Label41.TabIndex = 111
        Me.Label41.Text = "09"
        '
        'Text_control_v1_09
        '
        Me.Text_control_v1_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_09.Location = New System.Drawing.Point(40, 207)
        Me.Text_control_v1_09.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_09.Name = "Text_control_v1_09"
        Me.Text_control_v1_09.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_09.TabIndex = 110
        Me.Text_control_v1_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_08
        '
        Me.Text_control_B1_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_08.Location = New System.Drawing.Point(98, 188)
        Me.Text_control_B1_08.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_08.Name = "Text_control_B1_08"
        Me.Text_control_B1_08.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_08.TabIndex = 105
        Me.Text_control_B1_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_08
        '
        Me.Text_control_P1_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_08.Location = New System.Drawing.Point(69, 188)
        Me.Text_control_P1_08.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_08.Name = "Text_control_P1_08"
        Me.Text_control_P1_08.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_08.TabIndex = 104
        Me.Text_control_P1_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(13, 188)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 17)
        Me.Label42.TabIndex = 107
        Me.Label42.Text = "08"
        '
        'Text_control_v1_08
        '
        Me.Text_control_v1_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_08.Location = New System.Drawing.Point(40, 188)
        Me.Text_control_v1_08.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_08.Name = "Text_control_v1_08"
        Me.Text_control_v1_08.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_08.TabIndex = 106
        Me.Text_control_v1_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_07
        '
        Me.Text_control_B1_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_07.Location = New System.Drawing.Point(98, 170)
        Me.Text_control_B1_07.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_07.Name = "Text_control_B1_07"
        Me.Text_control_B1_07.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_07.TabIndex = 101
        Me.Text_control_B1_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_07
        '
        Me.Text_control_P1_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_07.Location = New System.Drawing.Point(69, 170)
        Me.Text_control_P1_07.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_07.Name = "Text_control_P1_07"
        Me.Text_control_P1_07.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_07.TabIndex = 100
        Me.Text_control_P1_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(13, 170)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 17)
        Me.Label31.TabIndex = 103
        Me.Label31.Text = "07"
        '
        'Text_control_v1_07
        '
        Me.Text_control_v1_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_07.Location = New System.Drawing.Point(40, 170)
        Me.Text_control_v1_07.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_07.Name = "Text_control_v1_07"
        Me.Text_control_v1_07.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_07.TabIndex = 102
        Me.Text_control_v1_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_06
        '
        Me.Text_control_B1_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_06.Location = New System.Drawing.Point(98, 151)
        Me.Text_control_B1_06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_06.Name = "Text_control_B1_06"
        Me.Text_control_B1_06.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_06.TabIndex = 97
        Me.Text_control_B1_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_06
        '
        Me.Text_control_P1_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_06.Location = New System.Drawing.Point(69, 151)
        Me.Text_control_P1_06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_06.Name = "Text_control_P1_06"
        Me.Text_control_P1_06.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_06.TabIndex = 96
        Me.Text_control_P1_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(13, 151)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 17)
        Me.Label32.TabIndex = 99
        Me.Label32.Text = "06"
        '
        'Text_control_v1_06
        '
        Me.Text_control_v1_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_06.Location = New System.Drawing.Point(40, 151)
        Me.Text_control_v1_06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_06.Name = "Text_control_v1_06"
        Me.Text_control_v1_06.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_06.TabIndex = 98
        Me.Text_control_v1_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_05
        '
        Me.Text_control_B1_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_05.Location = New System.Drawing.Point(98, 132)
        Me.Text_control_B1_05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_05.Name = "Text_control_B1_05"
        Me.Text_control_B1_05.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_05.TabIndex = 93
        Me.Text_control_B1_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_05
        '
        Me.Text_control_P1_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_05.Location = New System.Drawing.Point(69, 132)
        Me.Text_control_P1_05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_05.Name = "Text_control_P1_05"
        Me.Text_control_P1_05.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_05.TabIndex = 92
        Me.Text_control_P1_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(13, 132)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 17)
        Me.Label33.TabIndex = 95
        Me.Label33.Text = "05"
        '
        'Text_control_v1_05
        '
        Me.Text_control_v1_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_05.Location = New System.Drawing.Point(40, 132)
        Me.Text_control_v1_05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_05.Name = "Text_control_v1_05"
        Me.Text_control_v1_05.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_05.TabIndex = 94
        Me.Text_control_v1_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_04
        '
        Me.Text_control_B1_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_04.Location = New System.Drawing.Point(98, 114)
        Me.Text_control_B1_04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_04.Name = "Text_control_B1_04"
        Me.Text_control_B1_04.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_04.TabIndex = 89
        Me.Text_control_B1_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_04
        '
        Me.Text_control_P1_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_04.Location = New System.Drawing.Point(69, 114)
        Me.Text_control_P1_04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_04.Name = "Text_control_P1_04"
        Me.Text_control_P1_04.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_04.TabIndex = 88
        Me.Text_control_P1_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(13, 114)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 17)
        Me.Label34.TabIndex = 91
        Me.Label34.Text = "04"
        '
        'Text_control_v1_04
        '
        Me.Text_control_v1_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_04.Location = New System.Drawing.Point(40, 114)
        Me.Text_control_v1_04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_04.Name = "Text_control_v1_04"
        Me.Text_control_v1_04.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_04.TabIndex = 90
        Me.Text_control_v1_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_03
        '
        Me.Text_control_B1_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_03.Location = New System.Drawing.Point(98, 95)
        Me.Text_control_B1_03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_03.Name = "Text_control_B1_03"
        Me.Text_control_B1_03.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_03.TabIndex = 85
        Me.Text_control_B1_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_03
        '
        Me.Text_control_P1_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_03.Location = New System.Drawing.Point(69, 95)
        Me.Text_control_P1_03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_03.Name = "Text_control_P1_03"
        Me.Text_control_P1_03.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_03.TabIndex = 84
        Me.Text_control_P1_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(13, 95)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 17)
        Me.Label29.TabIndex = 87
        Me.Label29.Text = "03"
        '
        'Text_control_v1_03
        '
        Me.Text_control_v1_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_03.Location = New System.Drawing.Point(40, 95)
        Me.Text_control_v1_03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_03.Name = "Text_control_v1_03"
        Me.Text_control_v1_03.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_03.TabIndex = 86
        Me.Text_control_v1_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_02
        '
        Me.Text_control_B1_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_02.Location = New System.Drawing.Point(98, 76)
        Me.Text_control_B1_02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_02.Name = "Text_control_B1_02"
        Me.Text_control_B1_02.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_02.TabIndex = 81
        Me.Text_control_B1_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_02
        '
        Me.Text_control_P1_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_02.Location = New System.Drawing.Point(69, 76)
        Me.Text_control_P1_02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_02.Name = "Text_control_P1_02"
        Me.Text_control_P1_02.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_02.TabIndex = 80
        Me.Text_control_P1_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(13, 76)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 17)
        Me.Label30.TabIndex = 83
        Me.Label30.Text = "02"
        '
        'Text_control_v1_02
        '
        Me.Text_control_v1_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_02.Location = New System.Drawing.Point(40, 76)
        Me.Text_control_v1_02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_02.Name = "Text_control_v1_02"
        Me.Text_control_v1_02.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_02.TabIndex = 82
        Me.Text_control_v1_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_01
        '
        Me.Text_control_B1_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_01.Location = New System.Drawing.Point(98, 58)
        Me.Text_control_B1_01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_01.Name = "Text_control_B1_01"
        Me.Text_control_B1_01.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_01.TabIndex = 77
        Me.Text_control_B1_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_01
        '
        Me.Text_control_P1_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_01.Location = New System.Drawing.Point(69, 58)
        Me.Text_control_P1_01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_01.Name = "Text_control_P1_01"
        Me.Text_control_P1_01.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_01.TabIndex = 76
        Me.Text_control_P1_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(13, 58)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 17)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "01"
        '
        'Text_control_v1_01
        '
        Me.Text_control_v1_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_01.Location = New System.Drawing.Point(40, 58)
        Me.Text_control_v1_01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_01.Name = "Text_control_v1_01"
        Me.Text_control_v1_01.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_01.TabIndex = 78
        Me.Text_control_v1_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 24)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(26, 9)
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "mL/s"
        '
        'Text_control_B1_00
        '
        Me.Text_control_B1_00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_00.Location = New System.Drawing.Point(98, 39)
        Me.Text_control_B1_00.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_00.Name = "Text_control_B1_00"
        Me.Text_control_B1_00.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_00.TabIndex = 37
        Me.Text_control_B1_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_00
        '
        Me.Text_control_P1_00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_00.Location = New System.Drawing.Point(69, 39)
        Me.Text_control_P1_00.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_00.Name = "Text_control_P1_00"
        Me.Text_control_P1_00.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_00.TabIndex = 36
        Me.Text_control_P1_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(13, 39)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 17)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "00"
        '
        'Text_control_v1_00
        '
        Me.Text_control_v1_00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_00.Location = New System.Drawing.Point(40, 39)
        Me.Text_control_v1_00.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_00.Name = "Text_control_v1_00"
        Me.Text_control_v1_00.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_00.TabIndex = 73
        Me.Text_control_v1_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(97, 27)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(33, 7)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "Bypass1"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(68, 27)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 7)
        Me.Label24.TabIndex = 71
        Me.Label24.Text = "PUMP1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(38, 27)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 7)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "VALVE1"
        '
        'Label_header
        '
        Me.Label_header.AutoSize = True
        Me.Label_header.BackColor = System.Drawing.Color.Transparent
        Me.Label_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_header.ForeColor = System.Drawing.Color.White
        Me.Label_header.Location = New System.Drawing.Point(364, 7)
        Me.Label_header.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_header.Name = "Label_header"
        Me.Label_header.Size = New System.Drawing.Size(109, 31)
        Me.Label_header.TabIndex = 77
        Me.Label_header.Text = "Control"
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(756, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(54, 57)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'TimerREC
        '
        Me.TimerREC.Interval = 1000
        '
        'TimerREC_DELAY
        '
        Me.TimerREC_DELAY.Interval = 2000
        '
        'Timer_time_display
        '
        Me.Timer_time_display.Enabled = True
        Me.Timer_time_display.Interval = 1000
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Me.Panel_top
        Me.BunifuDragControl1.Vertical = True
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.PictureBox1)
        Me.Panel_top.Controls.Add(Me.Label_header)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(806, 54)
        Me.Panel_top.TabIndex = 78
        '
        'Panel_setting
        '
        Me.Panel_setting.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_setting.Controls.Add(Me.GroupBox5)
        Me.Panel_setting.Controls.Add(Me.GroupBox4)
        Me.Panel_setting.Controls.Add(Me.Button_save_setting)
        Me.Panel_setting.Location = New System.Drawing.Point(190, 59)
        Me.Panel_setting.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Panel_setting.Name = "Panel_setting"
        Me.Panel_setting.Size = New System.Drawing.Size(612, 628)
        Me.Panel_setting.TabIndex = 78
        Me.Panel_setting.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label133)
        Me.GroupBox5.Controls.Add(Me.TextBox_auto_flow3)
        Me.GroupBox5.Controls.Add(Me.TextBox_auto_delay)
        Me.GroupBox5.Controls.Add(Me.Button_start_auto)
        Me.GroupBox5.Controls.Add(Me.Button_stop_auto)
        Me.GroupBox5.Controls.Add(Me.TextBox_auto_flow1)
        Me.GroupBox5.Controls.Add(Me.TextBox_auto_flow2)
        Me.GroupBox5.Controls.Add(Me.Label129)
        Me.GroupBox5.Controls.Add(Me.Label130)
        Me.GroupBox5.Controls.Add(Me.Label131)
        Me.GroupBox5.Controls.Add(Me.Label132)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 231)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox5.Size = New System.Drawing.Size(589, 214)
        Me.GroupBox5.TabIndex = 61
        Me.GroupBox5.TabStop = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(208, 119)
        Me.Label133.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(64, 17)
        Me.Label133.TabIndex = 58
        Me.Label133.Text = "DELAY/s"
        '
        'TextBox_auto_flow3
        '
        Me.TextBox_auto_flow3.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_auto_flow3.Location = New System.Drawing.Point(444, 72)
        Me.TextBox_auto_flow3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox_auto_flow3.Name = "TextBox_auto_flow3"
        Me.TextBox_auto_flow3.Size = New System.Drawing.Size(109, 37)
        Me.TextBox_auto_flow3.TabIndex = 46
        Me.TextBox_auto_flow3.Text = "00"
        Me.TextBox_auto_flow3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_auto_delay
        '
        Me.TextBox_auto_delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_auto_delay.Location = New System.Drawing.Point(211, 150)
        Me.TextBox_auto_delay.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox_auto_delay.Name = "TextBox_auto_delay"
        Me.TextBox_auto_delay.Size = New System.Drawing.Size(109, 37)
        Me.TextBox_auto_delay.TabIndex = 57
        Me.TextBox_auto_delay.Text = "10"
        Me.TextBox_auto_delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_start_auto
        '
        Me.Button_start_auto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_start_auto.Location = New System.Drawing.Point(328, 144)
        Me.Button_start_auto.Name = "Button_start_auto"
        Me.Button_start_auto.Size = New System.Drawing.Size(110, 42)
        Me.Button_start_auto.TabIndex = 40
        Me.Button_start_auto.Text = "START AUTO"
        Me.Button_start_auto.UseVisualStyleBackColor = True
        '
        'Button_stop_auto
        '
        Me.Button_stop_auto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_stop_auto.Location = New System.Drawing.Point(445, 144)
        Me.Button_stop_auto.Name = "Button_stop_auto"
        Me.Button_stop_auto.Size = New System.Drawing.Size(108, 42)
        Me.Button_stop_auto.TabIndex = 41
        Me.Button_stop_auto.Text = "STOP AUTO"
        Me.Button_stop_auto.UseVisualStyleBackColor = True
        '
        'TextBox_auto_flow1
        '
        Me.TextBox_auto_flow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_auto_flow1.Location = New System.Drawing.Point(211, 72)
        Me.TextBox_auto_flow1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox_auto_flow1.Name = "TextBox_auto_flow1"
        Me.TextBox_auto_flow1.Size = New System.Drawing.Size(111, 37)
        Me.TextBox_auto_flow1.TabIndex = 42
        Me.TextBox_auto_flow1.Text = "00"
        Me.TextBox_auto_flow1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_auto_flow2
        '
        Me.TextBox_auto_flow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_auto_flow2.Location = New System.Drawing.Point(328, 72)
        Me.TextBox_auto_flow2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TextBox_auto_flow2.Name = "TextBox_auto_flow2"
        Me.TextBox_auto_flow2.Size = New System.Drawing.Size(109, 37)
        Me.TextBox_auto_flow2.TabIndex = 43
        Me.TextBox_auto_flow2.Text = "00"
        Me.TextBox_auto_flow2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(326, 44)
        Me.Label129.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(60, 17)
        Me.Label129.TabIndex = 45
        Me.Label129.Text = "FLOW 2"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(441, 44)
        Me.Label130.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(60, 17)
        Me.Label130.TabIndex = 47
        Me.Label130.Text = "FLOW 3"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(208, 44)
        Me.Label131.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(60, 17)
        Me.Label131.TabIndex = 44
        Me.Label131.Text = "FLOW 1"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(22, 15)
        Me.Label132.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(80, 29)
        Me.Label132.TabIndex = 37
        Me.Label132.Text = "AUTO"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label134)
        Me.GroupBox4.Controls.Add(Me.TextBox_semi_delay)
        Me.GroupBox4.Controls.Add(Me.TextBox_semi_flow3)
        Me.GroupBox4.Controls.Add(Me.Button_start_semi_auto)
        Me.GroupBox4.Controls.Add(Me.Button_stop_semi_auto)
        Me.GroupBox4.Controls.Add(Me.TextBox_semi_flow1)
        Me.GroupBox4.Controls.Add(Me.TextBox_semi_flow2)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label127)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label128)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 11)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(589, 214)
        Me.GroupBox4.TabIndex = 60
        Me.GroupBox4.TabStop = False
    End Sub

End Class
