<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Text_control_v3_30 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Text_control_v3_29 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Text_control_v3_28 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Text_control_v3_27 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Text_control_v3_26 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Text_control_v3_25 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Text_control_v3_24 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Text_control_v3_23 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Text_control_v3_22 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Text_control_v3_21 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Text_control_v3_20 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Text_control_v3_19 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Text_control_v3_18 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Text_control_v3_17 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Text_control_v3_16 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Text_control_v3_15 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Text_control_v3_14 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Text_control_v3_13 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Text_control_v3_12 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Text_control_v3_11 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Text_control_v3_10 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Text_control_v3_09 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Text_control_v3_08 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Text_control_v3_07 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Text_control_v3_06 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Text_control_v3_05 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Text_control_v3_04 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Text_control_v3_03 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Text_control_v3_02 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Text_control_v3_01 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Text_control_v3_00 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_30)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_29)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_28)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_27)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_26)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_25)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_24)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_23)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_22)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_21)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_20)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_19)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_18)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_17)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_16)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_15)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_14)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_13)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_12)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_11)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_10)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_09)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_08)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_07)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_06)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_05)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_04)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_03)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_02)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_01)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Text_control_v3_00)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.LimeGreen
        Me.GroupBox1.Location = New System.Drawing.Point(58, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(137, 767)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "FLOW3/FLOW4"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(17, 738)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(27, 20)
        Me.Label44.TabIndex = 195
        Me.Label44.Text = "30"
        '
        'Text_control_v3_30
        '
        Me.Text_control_v3_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_30.Location = New System.Drawing.Point(53, 738)
        Me.Text_control_v3_30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_30.Name = "Text_control_v3_30"
        Me.Text_control_v3_30.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_30.TabIndex = 194
        Me.Text_control_v3_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(17, 715)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(27, 20)
        Me.Label45.TabIndex = 191
        Me.Label45.Text = "29"
        '
        'Text_control_v3_29
        '
        Me.Text_control_v3_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_29.Location = New System.Drawing.Point(53, 715)
        Me.Text_control_v3_29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_29.Name = "Text_control_v3_29"
        Me.Text_control_v3_29.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_29.TabIndex = 190
        Me.Text_control_v3_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(17, 692)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 20)
        Me.Label46.TabIndex = 187
        Me.Label46.Text = "28"
        '
        'Text_control_v3_28
        '
        Me.Text_control_v3_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_28.Location = New System.Drawing.Point(53, 692)
        Me.Text_control_v3_28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_28.Name = "Text_control_v3_28"
        Me.Text_control_v3_28.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_28.TabIndex = 186
        Me.Text_control_v3_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(17, 669)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(27, 20)
        Me.Label47.TabIndex = 183
        Me.Label47.Text = "27"
        '
        'Text_control_v3_27
        '
        Me.Text_control_v3_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_27.Location = New System.Drawing.Point(53, 669)
        Me.Text_control_v3_27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_27.Name = "Text_control_v3_27"
        Me.Text_control_v3_27.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_27.TabIndex = 182
        Me.Text_control_v3_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(17, 646)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(27, 20)
        Me.Label48.TabIndex = 179
        Me.Label48.Text = "26"
        '
        'Text_control_v3_26
        '
        Me.Text_control_v3_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_26.Location = New System.Drawing.Point(53, 646)
        Me.Text_control_v3_26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_26.Name = "Text_control_v3_26"
        Me.Text_control_v3_26.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_26.TabIndex = 178
        Me.Text_control_v3_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(17, 623)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(27, 20)
        Me.Label49.TabIndex = 175
        Me.Label49.Text = "25"
        '
        'Text_control_v3_25
        '
        Me.Text_control_v3_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_25.Location = New System.Drawing.Point(53, 623)
        Me.Text_control_v3_25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_25.Name = "Text_control_v3_25"
        Me.Text_control_v3_25.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_25.TabIndex = 174
        Me.Text_control_v3_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(17, 600)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(27, 20)
        Me.Label50.TabIndex = 171
        Me.Label50.Text = "24"
        '
        'Text_control_v3_24
        '
        Me.Text_control_v3_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_24.Location = New System.Drawing.Point(53, 600)
        Me.Text_control_v3_24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_24.Name = "Text_control_v3_24"
        Me.Text_control_v3_24.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_24.TabIndex = 170
        Me.Text_control_v3_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(17, 577)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(27, 20)
        Me.Label51.TabIndex = 167
        Me.Label51.Text = "23"
        '
        'Text_control_v3_23
        '
        Me.Text_control_v3_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_23.Location = New System.Drawing.Point(53, 577)
        Me.Text_control_v3_23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_23.Name = "Text_control_v3_23"
        Me.Text_control_v3_23.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_23.TabIndex = 166
        Me.Text_control_v3_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(17, 554)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(27, 20)
        Me.Label53.TabIndex = 163
        Me.Label53.Text = "22"
        '
        'Text_control_v3_22
        '
        Me.Text_control_v3_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_22.Location = New System.Drawing.Point(53, 554)
        Me.Text_control_v3_22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_22.Name = "Text_control_v3_22"
        Me.Text_control_v3_22.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_22.TabIndex = 162
        Me.Text_control_v3_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(17, 531)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(27, 20)
        Me.Label54.TabIndex = 159
        Me.Label54.Text = "21"
        '
        'Text_control_v3_21
        '
        Me.Text_control_v3_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_21.Location = New System.Drawing.Point(53, 531)
        Me.Text_control_v3_21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_21.Name = "Text_control_v3_21"
        Me.Text_control_v3_21.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_21.TabIndex = 158
        Me.Text_control_v3_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(17, 508)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(27, 20)
        Me.Label55.TabIndex = 155
        Me.Label55.Text = "20"
        '
        'Text_control_v3_20
        '
        Me.Text_control_v3_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_20.Location = New System.Drawing.Point(53, 508)
        Me.Text_control_v3_20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_20.Name = "Text_control_v3_20"
        Me.Text_control_v3_20.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_20.TabIndex = 154
        Me.Text_control_v3_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(17, 485)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(27, 20)
        Me.Label56.TabIndex = 151
        Me.Label56.Text = "19"
        '
        'Text_control_v3_19
        '
        Me.Text_control_v3_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_19.Location = New System.Drawing.Point(53, 485)
        Me.Text_control_v3_19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_19.Name = "Text_control_v3_19"
        Me.Text_control_v3_19.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_19.TabIndex = 150
        Me.Text_control_v3_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(17, 462)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(27, 20)
        Me.Label57.TabIndex = 147
        Me.Label57.Text = "18"
        '
        'Text_control_v3_18
        '
        Me.Text_control_v3_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_18.Location = New System.Drawing.Point(53, 462)
        Me.Text_control_v3_18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_18.Name = "Text_control_v3_18"
        Me.Text_control_v3_18.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_18.TabIndex = 146
        Me.Text_control_v3_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(17, 439)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 20)
        Me.Label58.TabIndex = 143
        Me.Label58.Text = "17"
        '
        'Text_control_v3_17
        '
        Me.Text_control_v3_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_17.Location = New System.Drawing.Point(53, 439)
        Me.Text_control_v3_17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_17.Name = "Text_control_v3_17"
        Me.Text_control_v3_17.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_17.TabIndex = 142
        Me.Text_control_v3_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(17, 416)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(27, 20)
        Me.Label59.TabIndex = 139
        Me.Label59.Text = "16"
        '
        'Text_control_v3_16
        '
        Me.Text_control_v3_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_16.Location = New System.Drawing.Point(53, 416)
        Me.Text_control_v3_16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_16.Name = "Text_control_v3_16"
        Me.Text_control_v3_16.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_16.TabIndex = 138
        Me.Text_control_v3_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(17, 393)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(27, 20)
        Me.Label35.TabIndex = 135
        Me.Label35.Text = "15"
        '
        'Text_control_v3_15
        '
        Me.Text_control_v3_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_15.Location = New System.Drawing.Point(53, 393)
        Me.Text_control_v3_15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_15.Name = "Text_control_v3_15"
        Me.Text_control_v3_15.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_15.TabIndex = 134
        Me.Text_control_v3_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(17, 370)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 20)
        Me.Label36.TabIndex = 131
        Me.Label36.Text = "14"
        '
        'Text_control_v3_14
        '
        Me.Text_control_v3_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_14.Location = New System.Drawing.Point(53, 370)
        Me.Text_control_v3_14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_14.Name = "Text_control_v3_14"
        Me.Text_control_v3_14.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_14.TabIndex = 130
        Me.Text_control_v3_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(17, 347)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 20)
        Me.Label37.TabIndex = 127
        Me.Label37.Text = "13"
        '
        'Text_control_v3_13
        '
        Me.Text_control_v3_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_13.Location = New System.Drawing.Point(53, 347)
        Me.Text_control_v3_13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_13.Name = "Text_control_v3_13"
        Me.Text_control_v3_13.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_13.TabIndex = 126
        Me.Text_control_v3_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(17, 324)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(27, 20)
        Me.Label38.TabIndex = 123
        Me.Label38.Text = "12"
        '
        'Text_control_v3_12
        '
        Me.Text_control_v3_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_12.Location = New System.Drawing.Point(53, 324)
        Me.Text_control_v3_12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_12.Name = "Text_control_v3_12"
        Me.Text_control_v3_12.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_12.TabIndex = 122
        Me.Text_control_v3_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(17, 301)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(27, 20)
        Me.Label39.TabIndex = 119
        Me.Label39.Text = "11"
        '
        'Text_control_v3_11
        '
        Me.Text_control_v3_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_11.Location = New System.Drawing.Point(53, 301)
        Me.Text_control_v3_11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_11.Name = "Text_control_v3_11"
        Me.Text_control_v3_11.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_11.TabIndex = 118
        Me.Text_control_v3_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(17, 278)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 20)
        Me.Label40.TabIndex = 115
        Me.Label40.Text = "10"
        '
        'Text_control_v3_10
        '
        Me.Text_control_v3_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_10.Location = New System.Drawing.Point(53, 278)
        Me.Text_control_v3_10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_10.Name = "Text_control_v3_10"
        Me.Text_control_v3_10.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_10.TabIndex = 114
        Me.Text_control_v3_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(17, 255)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(27, 20)
        Me.Label41.TabIndex = 111
        Me.Label41.Text = "09"
        '
        'Text_control_v3_09
        '
        Me.Text_control_v3_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_09.Location = New System.Drawing.Point(53, 255)
        Me.Text_control_v3_09.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_09.Name = "Text_control_v3_09"
        Me.Text_control_v3_09.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_09.TabIndex = 110
        Me.Text_control_v3_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(17, 232)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(27, 20)
        Me.Label42.TabIndex = 107
        Me.Label42.Text = "08"
        '
        'Text_control_v3_08
        '
        Me.Text_control_v3_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_08.Location = New System.Drawing.Point(53, 232)
        Me.Text_control_v3_08.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_08.Name = "Text_control_v3_08"
        Me.Text_control_v3_08.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_08.TabIndex = 106
        Me.Text_control_v3_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(17, 209)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 20)
        Me.Label31.TabIndex = 103
        Me.Label31.Text = "07"
        '
        'Text_control_v3_07
        '
        Me.Text_control_v3_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_07.Location = New System.Drawing.Point(53, 209)
        Me.Text_control_v3_07.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_07.Name = "Text_control_v3_07"
        Me.Text_control_v3_07.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_07.TabIndex = 102
        Me.Text_control_v3_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(17, 186)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(27, 20)
        Me.Label32.TabIndex = 99
        Me.Label32.Text = "06"
        '
        'Text_control_v3_06
        '
        Me.Text_control_v3_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_06.Location = New System.Drawing.Point(53, 186)
        Me.Text_control_v3_06.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_06.Name = "Text_control_v3_06"
        Me.Text_control_v3_06.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_06.TabIndex = 98
        Me.Text_control_v3_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(17, 163)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(27, 20)
        Me.Label33.TabIndex = 95
        Me.Label33.Text = "05"
        '
        'Text_control_v3_05
        '
        Me.Text_control_v3_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_05.Location = New System.Drawing.Point(53, 163)
        Me.Text_control_v3_05.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_05.Name = "Text_control_v3_05"
        Me.Text_control_v3_05.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_05.TabIndex = 94
        Me.Text_control_v3_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(17, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(27, 20)
        Me.Label34.TabIndex = 91
        Me.Label34.Text = "04"
        '
        'Text_control_v3_04
        '
        Me.Text_control_v3_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_04.Location = New System.Drawing.Point(53, 140)
        Me.Text_control_v3_04.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_04.Name = "Text_control_v3_04"
        Me.Text_control_v3_04.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_04.TabIndex = 90
        Me.Text_control_v3_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(17, 117)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 20)
        Me.Label29.TabIndex = 87
        Me.Label29.Text = "03"
        '
        'Text_control_v3_03
        '
        Me.Text_control_v3_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_03.Location = New System.Drawing.Point(53, 117)
        Me.Text_control_v3_03.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_03.Name = "Text_control_v3_03"
        Me.Text_control_v3_03.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_03.TabIndex = 86
        Me.Text_control_v3_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(17, 94)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(27, 20)
        Me.Label30.TabIndex = 83
        Me.Label30.Text = "02"
        '
        'Text_control_v3_02
        '
        Me.Text_control_v3_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_02.Location = New System.Drawing.Point(53, 94)
        Me.Text_control_v3_02.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_02.Name = "Text_control_v3_02"
        Me.Text_control_v3_02.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_02.TabIndex = 82
        Me.Text_control_v3_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(17, 71)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(27, 20)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "01"
        '
        'Text_control_v3_01
        '
        Me.Text_control_v3_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_01.Location = New System.Drawing.Point(53, 71)
        Me.Text_control_v3_01.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_01.Name = "Text_control_v3_01"
        Me.Text_control_v3_01.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_01.TabIndex = 78
        Me.Text_control_v3_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(11, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "mL/s"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(17, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 20)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "00"
        '
        'Text_control_v3_00
        '
        Me.Text_control_v3_00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_control_v3_00.Location = New System.Drawing.Point(53, 48)
        Me.Text_control_v3_00.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text_control_v3_00.Name = "Text_control_v3_00"
        Me.Text_control_v3_00.Size = New System.Drawing.Size(33, 22)
        Me.Text_control_v3_00.TabIndex = 73
        Me.Text_control_v3_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 4.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(50, 33)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 7)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "VALVE3"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 956)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Private WithEvents Label44 As Label
    Friend WithEvents Text_control_v3_30 As TextBox
    Private WithEvents Label45 As Label
    Friend WithEvents Text_control_v3_29 As TextBox
    Private WithEvents Label46 As Label
    Friend WithEvents Text_control_v3_28 As TextBox
    Private WithEvents Label47 As Label
    Friend WithEvents Text_control_v3_27 As TextBox
    Private WithEvents Label48 As Label
    Friend WithEvents Text_control_v3_26 As TextBox
    Private WithEvents Label49 As Label
    Friend WithEvents Text_control_v3_25 As TextBox
    Private WithEvents Label50 As Label
    Friend WithEvents Text_control_v3_24 As TextBox
    Private WithEvents Label51 As Label
    Friend WithEvents Text_control_v3_23 As TextBox
    Private WithEvents Label53 As Label
    Friend WithEvents Text_control_v3_22 As TextBox
    Private WithEvents Label54 As Label
    Friend WithEvents Text_control_v3_21 As TextBox
    Private WithEvents Label55 As Label
    Friend WithEvents Text_control_v3_20 As TextBox
    Private WithEvents Label56 As Label
    Friend WithEvents Text_control_v3_19 As TextBox
    Private WithEvents Label57 As Label
    Friend WithEvents Text_control_v3_18 As TextBox
    Private WithEvents Label58 As Label
    Friend WithEvents Text_control_v3_17 As TextBox
    Private WithEvents Label59 As Label
    Friend WithEvents Text_control_v3_16 As TextBox
    Private WithEvents Label35 As Label
    Friend WithEvents Text_control_v3_15 As TextBox
    Private WithEvents Label36 As Label
    Friend WithEvents Text_control_v3_14 As TextBox
    Private WithEvents Label37 As Label
    Friend WithEvents Text_control_v3_13 As TextBox
    Private WithEvents Label38 As Label
    Friend WithEvents Text_control_v3_12 As TextBox
    Private WithEvents Label39 As Label
    Friend WithEvents Text_control_v3_11 As TextBox
    Private WithEvents Label40 As Label
    Friend WithEvents Text_control_v3_10 As TextBox
    Private WithEvents Label41 As Label
    Friend WithEvents Text_control_v3_09 As TextBox
    Private WithEvents Label42 As Label
    Friend WithEvents Text_control_v3_08 As TextBox
    Private WithEvents Label31 As Label
    Friend WithEvents Text_control_v3_07 As TextBox
    Private WithEvents Label32 As Label
    Friend WithEvents Text_control_v3_06 As TextBox
    Private WithEvents Label33 As Label
    Friend WithEvents Text_control_v3_05 As TextBox
    Private WithEvents Label34 As Label
    Friend WithEvents Text_control_v3_04 As TextBox
    Private WithEvents Label29 As Label
    Friend WithEvents Text_control_v3_03 As TextBox
    Private WithEvents Label30 As Label
    Friend WithEvents Text_control_v3_02 As TextBox
    Private WithEvents Label28 As Label
    Friend WithEvents Text_control_v3_01 As TextBox
    Friend WithEvents Label27 As Label
    Private WithEvents Label26 As Label
    Friend WithEvents Text_control_v3_00 As TextBox
    Friend WithEvents Label23 As Label
End Class
