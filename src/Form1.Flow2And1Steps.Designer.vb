Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeFlow2And1Steps()
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(13, 170)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(24, 17)
        Me.Label82.TabIndex = 103
        Me.Label82.Text = "07"
        '
        'Text_control_v2_07
        '
        Me.Text_control_v2_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_07.Location = New System.Drawing.Point(40, 170)
        Me.Text_control_v2_07.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_07.Name = "Text_control_v2_07"
        Me.Text_control_v2_07.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_07.TabIndex = 102
        Me.Text_control_v2_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B2_06
        '
        Me.Text_control_B2_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_06.Location = New System.Drawing.Point(98, 151)
        Me.Text_control_B2_06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_06.Name = "Text_control_B2_06"
        Me.Text_control_B2_06.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_06.TabIndex = 97
        Me.Text_control_B2_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P2_06
        '
        Me.Text_control_P2_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_06.Location = New System.Drawing.Point(69, 151)
        Me.Text_control_P2_06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_06.Name = "Text_control_P2_06"
        Me.Text_control_P2_06.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_06.TabIndex = 96
        Me.Text_control_P2_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(13, 151)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(24, 17)
        Me.Label83.TabIndex = 99
        Me.Label83.Text = "06"
        '
        'Text_control_v2_06
        '
        Me.Text_control_v2_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_06.Location = New System.Drawing.Point(40, 151)
        Me.Text_control_v2_06.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_06.Name = "Text_control_v2_06"
        Me.Text_control_v2_06.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_06.TabIndex = 98
        Me.Text_control_v2_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B2_05
        '
        Me.Text_control_B2_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_05.Location = New System.Drawing.Point(98, 132)
        Me.Text_control_B2_05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_05.Name = "Text_control_B2_05"
        Me.Text_control_B2_05.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_05.TabIndex = 93
        Me.Text_control_B2_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P2_05
        '
        Me.Text_control_P2_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_05.Location = New System.Drawing.Point(69, 132)
        Me.Text_control_P2_05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_05.Name = "Text_control_P2_05"
        Me.Text_control_P2_05.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_05.TabIndex = 92
        Me.Text_control_P2_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(13, 132)
        Me.Label84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(24, 17)
        Me.Label84.TabIndex = 95
        Me.Label84.Text = "05"
        '
        'Text_control_v2_05
        '
        Me.Text_control_v2_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_05.Location = New System.Drawing.Point(40, 132)
        Me.Text_control_v2_05.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_05.Name = "Text_control_v2_05"
        Me.Text_control_v2_05.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_05.TabIndex = 94
        Me.Text_control_v2_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B2_04
        '
        Me.Text_control_B2_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_04.Location = New System.Drawing.Point(98, 114)
        Me.Text_control_B2_04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_04.Name = "Text_control_B2_04"
        Me.Text_control_B2_04.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_04.TabIndex = 89
        Me.Text_control_B2_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P2_04
        '
        Me.Text_control_P2_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_04.Location = New System.Drawing.Point(69, 114)
        Me.Text_control_P2_04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_04.Name = "Text_control_P2_04"
        Me.Text_control_P2_04.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_04.TabIndex = 88
        Me.Text_control_P2_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(13, 114)
        Me.Label85.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(24, 17)
        Me.Label85.TabIndex = 91
        Me.Label85.Text = "04"
        '
        'Text_control_v2_04
        '
        Me.Text_control_v2_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_04.Location = New System.Drawing.Point(40, 114)
        Me.Text_control_v2_04.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_04.Name = "Text_control_v2_04"
        Me.Text_control_v2_04.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_04.TabIndex = 90
        Me.Text_control_v2_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B2_03
        '
        Me.Text_control_B2_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_03.Location = New System.Drawing.Point(98, 95)
        Me.Text_control_B2_03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_03.Name = "Text_control_B2_03"
        Me.Text_control_B2_03.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_03.TabIndex = 85
        Me.Text_control_B2_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P2_03
        '
        Me.Text_control_P2_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_03.Location = New System.Drawing.Point(69, 95)
        Me.Text_control_P2_03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_03.Name = "Text_control_P2_03"
        Me.Text_control_P2_03.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_03.TabIndex = 84
        Me.Text_control_P2_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(13, 95)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(24, 17)
        Me.Label86.TabIndex = 87
        Me.Label86.Text = "03"
        '
        'Text_control_v2_03
        '
        Me.Text_control_v2_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_03.Location = New System.Drawing.Point(40, 95)
        Me.Text_control_v2_03.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_03.Name = "Text_control_v2_03"
        Me.Text_control_v2_03.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_03.TabIndex = 86
        Me.Text_control_v2_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B2_02
        '
        Me.Text_control_B2_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_02.Location = New System.Drawing.Point(98, 76)
        Me.Text_control_B2_02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_02.Name = "Text_control_B2_02"
        Me.Text_control_B2_02.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_02.TabIndex = 81
        Me.Text_control_B2_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P2_02
        '
        Me.Text_control_P2_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_02.Location = New System.Drawing.Point(69, 76)
        Me.Text_control_P2_02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_02.Name = "Text_control_P2_02"
        Me.Text_control_P2_02.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_02.TabIndex = 80
        Me.Text_control_P2_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(13, 76)
        Me.Label87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(24, 17)
        Me.Label87.TabIndex = 83
        Me.Label87.Text = "02"
        '
        'Text_control_v2_02
        '
        Me.Text_control_v2_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_02.Location = New System.Drawing.Point(40, 76)
        Me.Text_control_v2_02.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_02.Name = "Text_control_v2_02"
        Me.Text_control_v2_02.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_02.TabIndex = 82
        Me.Text_control_v2_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B2_01
        '
        Me.Text_control_B2_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_01.Location = New System.Drawing.Point(98, 58)
        Me.Text_control_B2_01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_01.Name = "Text_control_B2_01"
        Me.Text_control_B2_01.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_01.TabIndex = 77
        Me.Text_control_B2_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P2_01
        '
        Me.Text_control_P2_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_01.Location = New System.Drawing.Point(69, 58)
        Me.Text_control_P2_01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_01.Name = "Text_control_P2_01"
        Me.Text_control_P2_01.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_01.TabIndex = 76
        Me.Text_control_P2_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(13, 58)
        Me.Label88.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(24, 17)
        Me.Label88.TabIndex = 79
        Me.Label88.Text = "01"
        '
        'Text_control_v2_01
        '
        Me.Text_control_v2_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_01.Location = New System.Drawing.Point(40, 58)
        Me.Text_control_v2_01.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_01.Name = "Text_control_v2_01"
        Me.Text_control_v2_01.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_01.TabIndex = 78
        Me.Text_control_v2_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(8, 24)
        Me.Label89.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(26, 9)
        Me.Label89.TabIndex = 75
        Me.Label89.Text = "mL/s"
        '
        'Text_control_B2_00
        '
        Me.Text_control_B2_00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B2_00.Location = New System.Drawing.Point(98, 39)
        Me.Text_control_B2_00.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B2_00.Name = "Text_control_B2_00"
        Me.Text_control_B2_00.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B2_00.TabIndex = 37
        Me.Text_control_B2_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P2_00
        '
        Me.Text_control_P2_00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P2_00.Location = New System.Drawing.Point(69, 39)
        Me.Text_control_P2_00.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P2_00.Name = "Text_control_P2_00"
        Me.Text_control_P2_00.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P2_00.TabIndex = 36
        Me.Text_control_P2_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(13, 39)
        Me.Label90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(24, 17)
        Me.Label90.TabIndex = 74
        Me.Label90.Text = "00"
        '
        'Text_control_v2_00
        '
        Me.Text_control_v2_00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v2_00.Location = New System.Drawing.Point(40, 39)
        Me.Text_control_v2_00.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v2_00.Name = "Text_control_v2_00"
        Me.Text_control_v2_00.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v2_00.TabIndex = 73
        Me.Text_control_v2_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(97, 27)
        Me.Label91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(33, 7)
        Me.Label91.TabIndex = 72
        Me.Label91.Text = "Bypass1"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(68, 27)
        Me.Label92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(29, 7)
        Me.Label92.TabIndex = 71
        Me.Label92.Text = "PUMP1"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(38, 27)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(32, 7)
        Me.Label93.TabIndex = 64
        Me.Label93.Text = "VALVE1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_30)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_30)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_30)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_29)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_29)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_29)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_28)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_28)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_28)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_27)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_27)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_27)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_26)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_26)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_26)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_25)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_25)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_25)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_24)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_24)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_24)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_23)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_23)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_23)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_22)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_22)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_22)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_21)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_21)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_21)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_20)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_20)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_20)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_19)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_19)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_19)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_18)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_18)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_18)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_17)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_17)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_17)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_16)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_16)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_16)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_15)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_15)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_15)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_14)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_14)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_14)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_13)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_13)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_13)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_12)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_12)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_12)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_11)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_11)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_11)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_10)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_10)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_10)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_09)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_09)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_09)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_08)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_08)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_08)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_07)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_07)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_07)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_06)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_06)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_06)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_05)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_05)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_05)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_04)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_04)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_04)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_03)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_03)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_03)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_02)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_02)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_02)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_01)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_01)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_01)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Text_control_B1_00)
        Me.GroupBox1.Controls.Add(Me.Text_control_P1_00)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Text_control_v1_00)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.LimeGreen
        Me.GroupBox1.Location = New System.Drawing.Point(-2, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(134, 623)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "FLOW1"
        '
        'Text_control_B1_30
        '
        Me.Text_control_B1_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_30.Location = New System.Drawing.Point(98, 600)
        Me.Text_control_B1_30.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_30.Name = "Text_control_B1_30"
        Me.Text_control_B1_30.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_30.TabIndex = 193
        Me.Text_control_B1_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_30
        '
        Me.Text_control_P1_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_30.Location = New System.Drawing.Point(69, 600)
        Me.Text_control_P1_30.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_30.Name = "Text_control_P1_30"
        Me.Text_control_P1_30.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_30.TabIndex = 192
        Me.Text_control_P1_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(13, 600)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 17)
        Me.Label44.TabIndex = 195
        Me.Label44.Text = "30"
        '
        'Text_control_v1_30
        '
        Me.Text_control_v1_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_30.Location = New System.Drawing.Point(40, 600)
        Me.Text_control_v1_30.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_30.Name = "Text_control_v1_30"
        Me.Text_control_v1_30.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_30.TabIndex = 194
        Me.Text_control_v1_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_29
        '
        Me.Text_control_B1_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_29.Location = New System.Drawing.Point(98, 581)
        Me.Text_control_B1_29.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_29.Name = "Text_control_B1_29"
        Me.Text_control_B1_29.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_29.TabIndex = 189
        Me.Text_control_B1_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_29
        '
        Me.Text_control_P1_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_29.Location = New System.Drawing.Point(69, 581)
        Me.Text_control_P1_29.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_29.Name = "Text_control_P1_29"
        Me.Text_control_P1_29.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_29.TabIndex = 188
        Me.Text_control_P1_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(13, 581)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 17)
        Me.Label45.TabIndex = 191
        Me.Label45.Text = "29"
        '
        'Text_control_v1_29
        '
        Me.Text_control_v1_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_29.Location = New System.Drawing.Point(40, 581)
        Me.Text_control_v1_29.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_29.Name = "Text_control_v1_29"
        Me.Text_control_v1_29.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_29.TabIndex = 190
        Me.Text_control_v1_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_28
        '
        Me.Text_control_B1_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_28.Location = New System.Drawing.Point(98, 562)
        Me.Text_control_B1_28.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_28.Name = "Text_control_B1_28"
        Me.Text_control_B1_28.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_28.TabIndex = 185
        Me.Text_control_B1_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_28
        '
        Me.Text_control_P1_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_28.Location = New System.Drawing.Point(69, 562)
        Me.Text_control_P1_28.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_28.Name = "Text_control_P1_28"
        Me.Text_control_P1_28.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_28.TabIndex = 184
        Me.Text_control_P1_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(13, 562)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(24, 17)
        Me.Label46.TabIndex = 187
        Me.Label46.Text = "28"
        '
        'Text_control_v1_28
        '
        Me.Text_control_v1_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_28.Location = New System.Drawing.Point(40, 562)
        Me.Text_control_v1_28.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_28.Name = "Text_control_v1_28"
        Me.Text_control_v1_28.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_28.TabIndex = 186
        Me.Text_control_v1_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_27
        '
        Me.Text_control_B1_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_27.Location = New System.Drawing.Point(98, 544)
        Me.Text_control_B1_27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_27.Name = "Text_control_B1_27"
        Me.Text_control_B1_27.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_27.TabIndex = 181
        Me.Text_control_B1_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_27
        '
        Me.Text_control_P1_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_27.Location = New System.Drawing.Point(69, 544)
        Me.Text_control_P1_27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_27.Name = "Text_control_P1_27"
        Me.Text_control_P1_27.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_27.TabIndex = 180
        Me.Text_control_P1_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(13, 544)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 17)
        Me.Label47.TabIndex = 183
        Me.Label47.Text = "27"
        '
        'Text_control_v1_27
        '
        Me.Text_control_v1_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_27.Location = New System.Drawing.Point(40, 544)
        Me.Text_control_v1_27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_27.Name = "Text_control_v1_27"
        Me.Text_control_v1_27.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_27.TabIndex = 182
        Me.Text_control_v1_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_26
        '
        Me.Text_control_B1_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_26.Location = New System.Drawing.Point(98, 525)
        Me.Text_control_B1_26.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_26.Name = "Text_control_B1_26"
        Me.Text_control_B1_26.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_26.TabIndex = 177
        Me.Text_control_B1_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_26
        '
        Me.Text_control_P1_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_26.Location = New System.Drawing.Point(69, 525)
        Me.Text_control_P1_26.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_26.Name = "Text_control_P1_26"
        Me.Text_control_P1_26.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_26.TabIndex = 176
        Me.Text_control_P1_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(13, 525)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(24, 17)
        Me.Label48.TabIndex = 179
        Me.Label48.Text = "26"
        '
        'Text_control_v1_26
        '
        Me.Text_control_v1_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_26.Location = New System.Drawing.Point(40, 525)
        Me.Text_control_v1_26.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_26.Name = "Text_control_v1_26"
        Me.Text_control_v1_26.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_26.TabIndex = 178
        Me.Text_control_v1_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_25
        '
        Me.Text_control_B1_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_25.Location = New System.Drawing.Point(98, 506)
        Me.Text_control_B1_25.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_25.Name = "Text_control_B1_25"
        Me.Text_control_B1_25.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_25.TabIndex = 173
        Me.Text_control_B1_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_25
        '
        Me.Text_control_P1_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_25.Location = New System.Drawing.Point(69, 506)
        Me.Text_control_P1_25.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_25.Name = "Text_control_P1_25"
        Me.Text_control_P1_25.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_25.TabIndex = 172
        Me.Text_control_P1_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(13, 506)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(24, 17)
        Me.Label49.TabIndex = 175
        Me.Label49.Text = "25"
        '
        'Text_control_v1_25
        '
        Me.Text_control_v1_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_25.Location = New System.Drawing.Point(40, 506)
        Me.Text_control_v1_25.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_25.Name = "Text_control_v1_25"
        Me.Text_control_v1_25.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_25.TabIndex = 174
        Me.Text_control_v1_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_24
        '
        Me.Text_control_B1_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_24.Location = New System.Drawing.Point(98, 488)
        Me.Text_control_B1_24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_24.Name = "Text_control_B1_24"
        Me.Text_control_B1_24.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_24.TabIndex = 169
        Me.Text_control_B1_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_24
        '
        Me.Text_control_P1_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_24.Location = New System.Drawing.Point(69, 488)
        Me.Text_control_P1_24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_24.Name = "Text_control_P1_24"
        Me.Text_control_P1_24.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_24.TabIndex = 168
        Me.Text_control_P1_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(13, 488)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 17)
        Me.Label50.TabIndex = 171
        Me.Label50.Text = "24"
        '
        'Text_control_v1_24
        '
        Me.Text_control_v1_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_24.Location = New System.Drawing.Point(40, 488)
        Me.Text_control_v1_24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_24.Name = "Text_control_v1_24"
        Me.Text_control_v1_24.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_24.TabIndex = 170
        Me.Text_control_v1_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_23
        '
        Me.Text_control_B1_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_23.Location = New System.Drawing.Point(98, 469)
        Me.Text_control_B1_23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_23.Name = "Text_control_B1_23"
        Me.Text_control_B1_23.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_23.TabIndex = 165
        Me.Text_control_B1_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_23
        '
        Me.Text_control_P1_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_23.Location = New System.Drawing.Point(69, 469)
        Me.Text_control_P1_23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_23.Name = "Text_control_P1_23"
        Me.Text_control_P1_23.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_23.TabIndex = 164
        Me.Text_control_P1_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(13, 469)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(24, 17)
        Me.Label51.TabIndex = 167
        Me.Label51.Text = "23"
        '
        'Text_control_v1_23
        '
        Me.Text_control_v1_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_23.Location = New System.Drawing.Point(40, 469)
        Me.Text_control_v1_23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_23.Name = "Text_control_v1_23"
        Me.Text_control_v1_23.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_23.TabIndex = 166
        Me.Text_control_v1_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_22
        '
        Me.Text_control_B1_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_22.Location = New System.Drawing.Point(98, 450)
        Me.Text_control_B1_22.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_22.Name = "Text_control_B1_22"
        Me.Text_control_B1_22.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_22.TabIndex = 161
        Me.Text_control_B1_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_22
        '
        Me.Text_control_P1_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_22.Location = New System.Drawing.Point(69, 450)
        Me.Text_control_P1_22.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_22.Name = "Text_control_P1_22"
        Me.Text_control_P1_22.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_22.TabIndex = 160
        Me.Text_control_P1_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(13, 450)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(24, 17)
        Me.Label53.TabIndex = 163
        Me.Label53.Text = "22"
        '
        'Text_control_v1_22
        '
        Me.Text_control_v1_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_22.Location = New System.Drawing.Point(40, 450)
        Me.Text_control_v1_22.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_22.Name = "Text_control_v1_22"
        Me.Text_control_v1_22.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_22.TabIndex = 162
        Me.Text_control_v1_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_21
        '
        Me.Text_control_B1_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_21.Location = New System.Drawing.Point(98, 431)
        Me.Text_control_B1_21.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_21.Name = "Text_control_B1_21"
        Me.Text_control_B1_21.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_21.TabIndex = 157
        Me.Text_control_B1_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_21
        '
        Me.Text_control_P1_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_21.Location = New System.Drawing.Point(69, 431)
        Me.Text_control_P1_21.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_21.Name = "Text_control_P1_21"
        Me.Text_control_P1_21.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_21.TabIndex = 156
        Me.Text_control_P1_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(13, 431)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(24, 17)
        Me.Label54.TabIndex = 159
        Me.Label54.Text = "21"
        '
        'Text_control_v1_21
        '
        Me.Text_control_v1_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_21.Location = New System.Drawing.Point(40, 431)
        Me.Text_control_v1_21.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_21.Name = "Text_control_v1_21"
        Me.Text_control_v1_21.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_21.TabIndex = 158
        Me.Text_control_v1_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_20
        '
        Me.Text_control_B1_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_20.Location = New System.Drawing.Point(98, 413)
        Me.Text_control_B1_20.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_20.Name = "Text_control_B1_20"
        Me.Text_control_B1_20.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_20.TabIndex = 153
        Me.Text_control_B1_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_20
        '
        Me.Text_control_P1_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_20.Location = New System.Drawing.Point(69, 413)
        Me.Text_control_P1_20.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_20.Name = "Text_control_P1_20"
        Me.Text_control_P1_20.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_20.TabIndex = 152
        Me.Text_control_P1_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(13, 413)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(24, 17)
        Me.Label55.TabIndex = 155
        Me.Label55.Text = "20"
        '
        'Text_control_v1_20
        '
        Me.Text_control_v1_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_20.Location = New System.Drawing.Point(40, 413)
        Me.Text_control_v1_20.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_20.Name = "Text_control_v1_20"
        Me.Text_control_v1_20.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_20.TabIndex = 154
        Me.Text_control_v1_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_19
        '
        Me.Text_control_B1_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_19.Location = New System.Drawing.Point(98, 394)
        Me.Text_control_B1_19.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_19.Name = "Text_control_B1_19"
        Me.Text_control_B1_19.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_19.TabIndex = 149
        Me.Text_control_B1_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_19
        '
        Me.Text_control_P1_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_19.Location = New System.Drawing.Point(69, 394)
        Me.Text_control_P1_19.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_19.Name = "Text_control_P1_19"
        Me.Text_control_P1_19.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_19.TabIndex = 148
        Me.Text_control_P1_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(13, 394)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(24, 17)
        Me.Label56.TabIndex = 151
        Me.Label56.Text = "19"
        '
        'Text_control_v1_19
        '
        Me.Text_control_v1_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_19.Location = New System.Drawing.Point(40, 394)
        Me.Text_control_v1_19.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_19.Name = "Text_control_v1_19"
        Me.Text_control_v1_19.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_19.TabIndex = 150
        Me.Text_control_v1_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_18
        '
        Me.Text_control_B1_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_18.Location = New System.Drawing.Point(98, 375)
        Me.Text_control_B1_18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_18.Name = "Text_control_B1_18"
        Me.Text_control_B1_18.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_18.TabIndex = 145
        Me.Text_control_B1_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_18
        '
        Me.Text_control_P1_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_18.Location = New System.Drawing.Point(69, 375)
        Me.Text_control_P1_18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_18.Name = "Text_control_P1_18"
        Me.Text_control_P1_18.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_18.TabIndex = 144
        Me.Text_control_P1_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(13, 375)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(24, 17)
        Me.Label57.TabIndex = 147
        Me.Label57.Text = "18"
        '
        'Text_control_v1_18
        '
        Me.Text_control_v1_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v1_18.Location = New System.Drawing.Point(40, 375)
        Me.Text_control_v1_18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_v1_18.Name = "Text_control_v1_18"
        Me.Text_control_v1_18.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_v1_18.TabIndex = 146
        Me.Text_control_v1_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_B1_17
        '
        Me.Text_control_B1_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_B1_17.Location = New System.Drawing.Point(98, 357)
        Me.Text_control_B1_17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_B1_17.Name = "Text_control_B1_17"
        Me.Text_control_B1_17.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_B1_17.TabIndex = 141
        Me.Text_control_B1_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text_control_P1_17
        '
        Me.Text_control_P1_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_P1_17.Location = New System.Drawing.Point(69, 357)
        Me.Text_control_P1_17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_control_P1_17.Name = "Text_control_P1_17"
        Me.Text_control_P1_17.Size = New System.Drawing.Size(26, 19)
        Me.Text_control_P1_17.TabIndex = 140
        Me.Text_control_P1_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(13, 357)
        Me.Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 17)
        Me.Label58.TabIndex = 143
    End Sub
End Class
