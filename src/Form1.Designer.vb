Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.cmbPort = New System.Windows.Forms.ComboBox()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.btnDisconnect = New System.Windows.Forms.Button()
        Me.Text_FLOW1 = New System.Windows.Forms.TextBox()
        Me.Text_FLOW2 = New System.Windows.Forms.TextBox()
        Me.Text_FLOW3 = New System.Windows.Forms.TextBox()
        Me.Text_FLOW4 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BunifuProgressBarFlow1 = New Bunifu.Framework.UI.BunifuProgressBar()
        Me.BunifuProgressBarFlow2 = New Bunifu.Framework.UI.BunifuProgressBar()
        Me.BunifuProgressBarFlow3 = New Bunifu.Framework.UI.BunifuProgressBar()
        Me.BunifuProgressBarFlow4 = New Bunifu.Framework.UI.BunifuProgressBar()
        Me.Panel_control = New System.Windows.Forms.Panel()
        Me.Label_MODE = New System.Windows.Forms.Label()
        Me.Label_REC = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button_valve3_dec = New System.Windows.Forms.Button()
        Me.Button_valve3_inc = New System.Windows.Forms.Button()
        Me.Button_valve2_dec = New System.Windows.Forms.Button()
        Me.Button_valve2_inc = New System.Windows.Forms.Button()
        Me.Button_valve1_dec = New System.Windows.Forms.Button()
        Me.Button_valve1_inc = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BunifuGaugeV3 = New Bunifu.Framework.UI.BunifuGauge()
        Me.TrackBarV3 = New System.Windows.Forms.TrackBar()
        Me.BunifuGaugeV2 = New Bunifu.Framework.UI.BunifuGauge()
        Me.TrackBarV2 = New System.Windows.Forms.TrackBar()
        Me.BunifuGaugeV1 = New Bunifu.Framework.UI.BunifuGauge()
        Me.TrackBarV1 = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.BunifuGaugeP2 = New Bunifu.Framework.UI.BunifuGauge()
        Me.TrackBarP2 = New System.Windows.Forms.TrackBar()
        Me.BunifuGaugeP1 = New Bunifu.Framework.UI.BunifuGauge()
        Me.TrackBarP1 = New System.Windows.Forms.TrackBar()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button_pump2_dec = New System.Windows.Forms.Button()
        Me.Button_pump2_inc = New System.Windows.Forms.Button()
        Me.Button_pump1_dec = New System.Windows.Forms.Button()
        Me.Button_pump1_inc = New System.Windows.Forms.Button()
        Me.Buttonoff2 = New System.Windows.Forms.Button()
        Me.Buttonoff1 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button_bypass1_calibrate = New System.Windows.Forms.Button()
        Me.TrackBar_bypass1 = New System.Windows.Forms.TrackBar()
        Me.Button_bypass2_dec = New System.Windows.Forms.Button()
        Me.Button_bypass2_inc = New System.Windows.Forms.Button()
        Me.Button_bypass1_dec = New System.Windows.Forms.Button()
        Me.Button_bypass1_inc = New System.Windows.Forms.Button()
        Me.Button_bypass2_calibrate = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TrackBar_bypass2 = New System.Windows.Forms.TrackBar()
        Me.BunifuGauge_bypass1 = New Bunifu.Framework.UI.BunifuGauge()
        Me.BunifuGauge_bypass2 = New Bunifu.Framework.UI.BunifuGauge()
        Me.Panel_display = New System.Windows.Forms.Panel()
        Me.Panel_connect = New System.Windows.Forms.Panel()
        Me.Button_save_record = New System.Windows.Forms.Button()
        Me.Label_time = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button_stop_record = New System.Windows.Forms.Button()
        Me.Button_start_record = New System.Windows.Forms.Button()
        Me.Txt_save_file = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button_refresh = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Text_time_rec = New System.Windows.Forms.TextBox()
        Me.Panel_profile = New System.Windows.Forms.Panel()
        Me.Button_saveconfig = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Text_control_v3_30 = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Text_control_v3_29 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Text_control_v3_28 = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Text_control_v3_27 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Text_control_v3_26 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Text_control_v3_25 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Text_control_v3_24 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Text_control_v3_23 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Text_control_v3_22 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Text_control_v3_21 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Text_control_v3_20 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Text_control_v3_19 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Text_control_v3_18 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Text_control_v3_17 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Text_control_v3_16 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Text_control_v3_15 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Text_control_v3_14 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Text_control_v3_13 = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Text_control_v3_12 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Text_control_v3_11 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Text_control_v3_10 = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Text_control_v3_09 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Text_control_v3_08 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Text_control_v3_07 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Text_control_v3_06 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Text_control_v3_05 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Text_control_v3_04 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Text_control_v3_03 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Text_control_v3_02 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Text_control_v3_01 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Text_control_v3_00 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Text_control_B2_30 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_30 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Text_control_v2_30 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_29 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_29 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Text_control_v2_29 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_28 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_28 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Text_control_v2_28 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_27 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_27 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Text_control_v2_27 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_26 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_26 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Text_control_v2_26 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_25 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_25 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Text_control_v2_25 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_24 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_24 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Text_control_v2_24 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_23 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_23 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Text_control_v2_23 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_22 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_22 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Text_control_v2_22 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_21 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_21 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Text_control_v2_21 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_20 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_20 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Text_control_v2_20 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_19 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_19 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Text_control_v2_19 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_18 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_18 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Text_control_v2_18 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_17 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_17 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Text_control_v2_17 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_16 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_16 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Text_control_v2_16 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_15 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_15 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Text_control_v2_15 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_14 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_14 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Text_control_v2_14 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_13 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_13 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Text_control_v2_13 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_12 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_12 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Text_control_v2_12 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_11 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_11 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Text_control_v2_11 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_10 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_10 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Text_control_v2_10 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_09 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_09 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Text_control_v2_09 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_08 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_08 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Text_control_v2_08 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_07 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_07 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Text_control_v2_07 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_06 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_06 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Text_control_v2_06 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_05 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_05 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Text_control_v2_05 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_04 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_04 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Text_control_v2_04 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_03 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_03 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Text_control_v2_03 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_02 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_02 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Text_control_v2_02 = New System.Windows.Forms.TextBox()
        Me.Text_control_B2_01 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_01 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Text_control_v2_01 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Text_control_B2_00 = New System.Windows.Forms.TextBox()
        Me.Text_control_P2_00 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Text_control_v2_00 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Text_control_B1_30 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_30 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Text_control_v1_30 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_29 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_29 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Text_control_v1_29 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_28 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_28 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Text_control_v1_28 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_27 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_27 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Text_control_v1_27 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_26 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_26 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Text_control_v1_26 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_25 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_25 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Text_control_v1_25 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_24 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_24 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Text_control_v1_24 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_23 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_23 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Text_control_v1_23 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_22 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_22 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Text_control_v1_22 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_21 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_21 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Text_control_v1_21 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_20 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_20 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Text_control_v1_20 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_19 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_19 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Text_control_v1_19 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_18 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_18 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Text_control_v1_18 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_17 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_17 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Text_control_v1_17 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_16 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_16 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Text_control_v1_16 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_15 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_15 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Text_control_v1_15 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_14 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_14 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Text_control_v1_14 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_13 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_13 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Text_control_v1_13 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_12 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_12 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Text_control_v1_12 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_11 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_11 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Text_control_v1_11 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_10 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_10 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Text_control_v1_10 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_09 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_09 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Text_control_v1_09 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_08 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_08 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Text_control_v1_08 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_07 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_07 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Text_control_v1_07 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_06 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_06 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Text_control_v1_06 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_05 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_05 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Text_control_v1_05 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_04 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_04 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Text_control_v1_04 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_03 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_03 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Text_control_v1_03 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_02 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_02 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Text_control_v1_02 = New System.Windows.Forms.TextBox()
        Me.Text_control_B1_01 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_01 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Text_control_v1_01 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Text_control_B1_00 = New System.Windows.Forms.TextBox()
        Me.Text_control_P1_00 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Text_control_v1_00 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label_header = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.TimerREC = New System.Windows.Forms.Timer(Me.components)
        Me.TimerREC_DELAY = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_time_display = New System.Windows.Forms.Timer(Me.components)
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Panel_setting = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.TextBox_auto_flow3 = New System.Windows.Forms.TextBox()
        Me.TextBox_auto_delay = New System.Windows.Forms.TextBox()
        Me.Button_start_auto = New System.Windows.Forms.Button()
        Me.Button_stop_auto = New System.Windows.Forms.Button()
        Me.TextBox_auto_flow1 = New System.Windows.Forms.TextBox()
        Me.TextBox_auto_flow2 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.TextBox_semi_delay = New System.Windows.Forms.TextBox()
        Me.TextBox_semi_flow3 = New System.Windows.Forms.TextBox()
        Me.Button_start_semi_auto = New System.Windows.Forms.Button()
        Me.Button_stop_semi_auto = New System.Windows.Forms.Button()
        Me.TextBox_semi_flow1 = New System.Windows.Forms.TextBox()
        Me.TextBox_semi_flow2 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Button_save_setting = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Button_setting = New System.Windows.Forms.Button()
        Me.Button_connect = New System.Windows.Forms.Button()
        Me.Button_profile = New System.Windows.Forms.Button()
        Me.Button_control = New System.Windows.Forms.Button()
        Me.Timer_semi_auto = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_auto = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_control.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TrackBarV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.TrackBar_bypass1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_bypass2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_display.SuspendLayout()
        Me.Panel_connect.SuspendLayout()
        Me.Panel_profile.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_top.SuspendLayout()
        Me.Panel_setting.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbPort
        '
        Me.cmbPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmbPort.FormattingEnabled = True
        Me.cmbPort.Location = New System.Drawing.Point(460, 436)
        Me.cmbPort.Name = "cmbPort"
        Me.cmbPort.Size = New System.Drawing.Size(120, 32)
        Me.cmbPort.TabIndex = 26
        '
        'btnConnect
        '
        Me.btnConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnect.Location = New System.Drawing.Point(332, 480)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(123, 42)
        Me.btnConnect.TabIndex = 27
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'btnDisconnect
        '
        Me.btnDisconnect.Enabled = False
        Me.btnDisconnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisconnect.Location = New System.Drawing.Point(460, 480)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(119, 42)
        Me.btnDisconnect.TabIndex = 28
        Me.btnDisconnect.Text = "Disconnect"
        Me.btnDisconnect.UseVisualStyleBackColor = True
        '
        'Text_FLOW1
        '
        Me.Text_FLOW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_FLOW1.Location = New System.Drawing.Point(77, 45)
        Me.Text_FLOW1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_FLOW1.Name = "Text_FLOW1"
        Me.Text_FLOW1.Size = New System.Drawing.Size(51, 23)
        Me.Text_FLOW1.TabIndex = 29
        '
        'Text_FLOW2
        '
        Me.Text_FLOW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_FLOW2.Location = New System.Drawing.Point(272, 46)
        Me.Text_FLOW2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_FLOW2.Name = "Text_FLOW2"
        Me.Text_FLOW2.Size = New System.Drawing.Size(51, 23)
        Me.Text_FLOW2.TabIndex = 30
        '
        'Text_FLOW3
        '
        Me.Text_FLOW3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_FLOW3.Location = New System.Drawing.Point(77, 124)
        Me.Text_FLOW3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_FLOW3.Name = "Text_FLOW3"
        Me.Text_FLOW3.Size = New System.Drawing.Size(51, 23)
        Me.Text_FLOW3.TabIndex = 31
        '
        'Text_FLOW4
        '
        Me.Text_FLOW4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_FLOW4.Location = New System.Drawing.Point(272, 124)
        Me.Text_FLOW4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Text_FLOW4.Name = "Text_FLOW4"
        Me.Text_FLOW4.Size = New System.Drawing.Size(51, 23)
        Me.Text_FLOW4.TabIndex = 32
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 47)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 17)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "FLOW 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(201, 47)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 17)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "FLOW 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 126)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "FLOW 3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(201, 126)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 17)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "FLOW 4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(132, 47)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 17)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "mL/s"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(327, 47)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 17)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "mL/s"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(132, 126)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 17)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "mL/s"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(327, 126)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 17)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "mL/s"
        '
        'BunifuProgressBarFlow1
        '
        Me.BunifuProgressBarFlow1.BackColor = System.Drawing.Color.Silver
        Me.BunifuProgressBarFlow1.BorderRadius = 5
        Me.BunifuProgressBarFlow1.Location = New System.Drawing.Point(14, 13)
        Me.BunifuProgressBarFlow1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.BunifuProgressBarFlow1.MaximumValue = 50
        Me.BunifuProgressBarFlow1.Name = "BunifuProgressBarFlow1"
        Me.BunifuProgressBarFlow1.ProgressColor = System.Drawing.Color.SpringGreen
        Me.BunifuProgressBarFlow1.Size = New System.Drawing.Size(154, 16)
        Me.BunifuProgressBarFlow1.TabIndex = 45
        Me.BunifuProgressBarFlow1.Value = 50
        '
        'BunifuProgressBarFlow2
        '
        Me.BunifuProgressBarFlow2.BackColor = System.Drawing.Color.Silver
        Me.BunifuProgressBarFlow2.BorderRadius = 5
        Me.BunifuProgressBarFlow2.Location = New System.Drawing.Point(200, 13)
        Me.BunifuProgressBarFlow2.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.BunifuProgressBarFlow2.MaximumValue = 50
        Me.BunifuProgressBarFlow2.Name = "BunifuProgressBarFlow2"
        Me.BunifuProgressBarFlow2.ProgressColor = System.Drawing.Color.Yellow
        Me.BunifuProgressBarFlow2.Size = New System.Drawing.Size(158, 16)
        Me.BunifuProgressBarFlow2.TabIndex = 46
        Me.BunifuProgressBarFlow2.Value = 50
        '
        'BunifuProgressBarFlow3
        '
        Me.BunifuProgressBarFlow3.BackColor = System.Drawing.Color.Silver
        Me.BunifuProgressBarFlow3.BorderRadius = 5
        Me.BunifuProgressBarFlow3.Location = New System.Drawing.Point(14, 92)
        Me.BunifuProgressBarFlow3.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.BunifuProgressBarFlow3.MaximumValue = 50
        Me.BunifuProgressBarFlow3.Name = "BunifuProgressBarFlow3"
        Me.BunifuProgressBarFlow3.ProgressColor = System.Drawing.Color.Aqua
        Me.BunifuProgressBarFlow3.Size = New System.Drawing.Size(154, 16)
        Me.BunifuProgressBarFlow3.TabIndex = 47
        Me.BunifuProgressBarFlow3.Value = 50
        '
        'BunifuProgressBarFlow4
        '
        Me.BunifuProgressBarFlow4.BackColor = System.Drawing.Color.Silver
        Me.BunifuProgressBarFlow4.BorderRadius = 5
        Me.BunifuProgressBarFlow4.Location = New System.Drawing.Point(200, 92)
        Me.BunifuProgressBarFlow4.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.BunifuProgressBarFlow4.MaximumValue = 50
        Me.BunifuProgressBarFlow4.Name = "BunifuProgressBarFlow4"
        Me.BunifuProgressBarFlow4.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BunifuProgressBarFlow4.Size = New System.Drawing.Size(158, 16)
        Me.BunifuProgressBarFlow4.TabIndex = 48
        Me.BunifuProgressBarFlow4.Value = 50
        '
        'Panel_control
        '
        Me.Panel_control.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_control.Controls.Add(Me.Label_MODE)
        Me.Panel_control.Controls.Add(Me.BunifuProgressBarFlow1)
        Me.Panel_control.Controls.Add(Me.Text_FLOW1)
        Me.Panel_control.Controls.Add(Me.Label_REC)
        Me.Panel_control.Controls.Add(Me.BunifuProgressBarFlow4)
        Me.Panel_control.Controls.Add(Me.Text_FLOW2)
        Me.Panel_control.Controls.Add(Me.BunifuProgressBarFlow3)
        Me.Panel_control.Controls.Add(Me.Text_FLOW3)
        Me.Panel_control.Controls.Add(Me.BunifuProgressBarFlow2)
        Me.Panel_control.Controls.Add(Me.Text_FLOW4)
        Me.Panel_control.Controls.Add(Me.Label1)
        Me.Panel_control.Controls.Add(Me.Label8)
        Me.Panel_control.Controls.Add(Me.Label2)
        Me.Panel_control.Controls.Add(Me.Label7)
        Me.Panel_control.Controls.Add(Me.Label3)
        Me.Panel_control.Controls.Add(Me.Label6)
        Me.Panel_control.Controls.Add(Me.Label4)
        Me.Panel_control.Controls.Add(Me.Label5)
        Me.Panel_control.Location = New System.Drawing.Point(5, 6)
        Me.Panel_control.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel_control.Name = "Panel_control"
        Me.Panel_control.Size = New System.Drawing.Size(601, 161)
        Me.Panel_control.TabIndex = 50
        '
        'Label_MODE
        '
        Me.Label_MODE.AutoSize = True
        Me.Label_MODE.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MODE.ForeColor = System.Drawing.Color.Blue
        Me.Label_MODE.Location = New System.Drawing.Point(415, 6)
        Me.Label_MODE.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_MODE.Name = "Label_MODE"
        Me.Label_MODE.Size = New System.Drawing.Size(104, 26)
        Me.Label_MODE.TabIndex = 75
        Me.Label_MODE.Text = "MANUAL"
        '
        'Label_REC
        '
        Me.Label_REC.AutoSize = True
        Me.Label_REC.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_REC.ForeColor = System.Drawing.Color.Red
        Me.Label_REC.Location = New System.Drawing.Point(542, 129)
        Me.Label_REC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_REC.Name = "Label_REC"
        Me.Label_REC.Size = New System.Drawing.Size(59, 26)
        Me.Label_REC.TabIndex = 74
        Me.Label_REC.Text = "REC"
        Me.Label_REC.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button_valve3_dec)
        Me.Panel2.Controls.Add(Me.Button_valve3_inc)
        Me.Panel2.Controls.Add(Me.Button_valve2_dec)
        Me.Panel2.Controls.Add(Me.Button_valve2_inc)
        Me.Panel2.Controls.Add(Me.Button_valve1_dec)
        Me.Panel2.Controls.Add(Me.Button_valve1_inc)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.BunifuGaugeV3)
        Me.Panel2.Controls.Add(Me.TrackBarV3)
        Me.Panel2.Controls.Add(Me.BunifuGaugeV2)
        Me.Panel2.Controls.Add(Me.TrackBarV2)
        Me.Panel2.Controls.Add(Me.BunifuGaugeV1)
        Me.Panel2.Controls.Add(Me.TrackBarV1)
        Me.Panel2.Location = New System.Drawing.Point(5, 173)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(192, 450)
        Me.Panel2.TabIndex = 51
        '
        'Button_valve3_dec
        '
        Me.Button_valve3_dec.Location = New System.Drawing.Point(140, 384)
        Me.Button_valve3_dec.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button_valve3_dec.Name = "Button_valve3_dec"
        Me.Button_valve3_dec.Size = New System.Drawing.Size(46, 33)
        Me.Button_valve3_dec.TabIndex = 71
        Me.Button_valve3_dec.Text = "--"
        Me.Button_valve3_dec.UseVisualStyleBackColor = True
        '
        'Button_valve3_inc
        '
        Me.Button_valve3_inc.Location = New System.Drawing.Point(140, 348)
        Me.Button_valve3_inc.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button_valve3_inc.Name = "Button_valve3_inc"
        Me.Button_valve3_inc.Size = New System.Drawing.Size(46, 33)
        Me.Button_valve3_inc.TabIndex = 70
        Me.Button_valve3_inc.Text = "++"
        Me.Button_valve3_inc.UseVisualStyleBackColor = True
        '
        'Button_valve2_dec
        '
        Me.Button_valve2_dec.Location = New System.Drawing.Point(140, 245)
        Me.Button_valve2_dec.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button_valve2_dec.Name = "Button_valve2_dec"
        Me.Button_valve2_dec.Size = New System.Drawing.Size(46, 33)
        Me.Button_valve2_dec.TabIndex = 69
        Me.Button_valve2_dec.Text = "--"
        Me.Button_valve2_dec.UseVisualStyleBackColor = True
        '
        'Button_valve2_inc
        '
        Me.Button_valve2_inc.Location = New System.Drawing.Point(140, 210)
        Me.Button_valve2_inc.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button_valve2_inc.Name = "Button_valve2_inc"
        Me.Button_valve2_inc.Size = New System.Drawing.Size(46, 33)
        Me.Button_valve2_inc.TabIndex = 68
        Me.Button_valve2_inc.Text = "++"
        Me.Button_valve2_inc.UseVisualStyleBackColor = True
        '
        'Button_valve1_dec
        '
        Me.Button_valve1_dec.Location = New System.Drawing.Point(140, 93)
        Me.Button_valve1_dec.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button_valve1_dec.Name = "Button_valve1_dec"
        Me.Button_valve1_dec.Size = New System.Drawing.Size(46, 33)
        Me.Button_valve1_dec.TabIndex = 67
        Me.Button_valve1_dec.Text = "--"
        Me.Button_valve1_dec.UseVisualStyleBackColor = True
        '
        'Button_valve1_inc
        '
        Me.Button_valve1_inc.Location = New System.Drawing.Point(140, 58)
        Me.Button_valve1_inc.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button_valve1_inc.Name = "Button_valve1_inc"
        Me.Button_valve1_inc.Size = New System.Drawing.Size(46, 33)
        Me.Button_valve1_inc.TabIndex = 66
        Me.Button_valve1_inc.Text = "++"
        Me.Button_valve1_inc.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 289)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 17)
        Me.Label11.TabIndex = 65
        Me.Label11.Text = "VALVE3 (flow)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 146)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 17)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "VALVE2 (flow)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 0)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 17)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "VALVE1 (flow)"
        '
        'BunifuGaugeV3
        '
        Me.BunifuGaugeV3.BackgroundImage = CType(resources.GetObject("BunifuGaugeV3.BackgroundImage"), System.Drawing.Image)
        Me.BunifuGaugeV3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuGaugeV3.Location = New System.Drawing.Point(3, 289)
        Me.BunifuGaugeV3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BunifuGaugeV3.Name = "BunifuGaugeV3"
        Me.BunifuGaugeV3.ProgressBgColor = System.Drawing.Color.Aqua
        Me.BunifuGaugeV3.ProgressColor1 = System.Drawing.Color.Aqua
        Me.BunifuGaugeV3.ProgressColor2 = System.Drawing.Color.Aqua
        Me.BunifuGaugeV3.Size = New System.Drawing.Size(134, 101)
        Me.BunifuGaugeV3.Suffix = ""
        Me.BunifuGaugeV3.TabIndex = 58
        Me.BunifuGaugeV3.Thickness = 10
        Me.BunifuGaugeV3.Value = 0
        '
        'TrackBarV3
        '
        Me.TrackBarV3.Location = New System.Drawing.Point(14, 396)
        Me.TrackBarV3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TrackBarV3.Maximum = 99
        Me.TrackBarV3.Name = "TrackBarV3"
        Me.TrackBarV3.Size = New System.Drawing.Size(114, 45)
        Me.TrackBarV3.TabIndex = 57
        '
        'BunifuGaugeV2
        '
        Me.BunifuGaugeV2.BackgroundImage = CType(resources.GetObject("BunifuGaugeV2.BackgroundImage"), System.Drawing.Image)
        Me.BunifuGaugeV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuGaugeV2.Location = New System.Drawing.Point(3, 146)
        Me.BunifuGaugeV2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BunifuGaugeV2.Name = "BunifuGaugeV2"
        Me.BunifuGaugeV2.ProgressBgColor = System.Drawing.Color.Lime
        Me.BunifuGaugeV2.ProgressColor1 = System.Drawing.Color.Yellow
        Me.BunifuGaugeV2.ProgressColor2 = System.Drawing.Color.Yellow
        Me.BunifuGaugeV2.Size = New System.Drawing.Size(134, 101)
        Me.BunifuGaugeV2.Suffix = ""
        Me.BunifuGaugeV2.TabIndex = 56
        Me.BunifuGaugeV2.Thickness = 10
        Me.BunifuGaugeV2.Value = 0
        '
        'TrackBarV2
        '
        Me.TrackBarV2.Location = New System.Drawing.Point(14, 252)
        Me.TrackBarV2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TrackBarV2.Maximum = 99
        Me.TrackBarV2.Name = "TrackBarV2"
        Me.TrackBarV2.Size = New System.Drawing.Size(114, 45)
        Me.TrackBarV2.TabIndex = 55
        '
        'BunifuGaugeV1
        '
        Me.BunifuGaugeV1.BackgroundImage = CType(resources.GetObject("BunifuGaugeV1.BackgroundImage"), System.Drawing.Image)
        Me.BunifuGaugeV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuGaugeV1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BunifuGaugeV1.Location = New System.Drawing.Point(3, 0)
        Me.BunifuGaugeV1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BunifuGaugeV1.Name = "BunifuGaugeV1"
        Me.BunifuGaugeV1.ProgressBgColor = System.Drawing.Color.Yellow
        Me.BunifuGaugeV1.ProgressColor1 = System.Drawing.Color.Yellow
        Me.BunifuGaugeV1.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BunifuGaugeV1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BunifuGaugeV1.Size = New System.Drawing.Size(134, 101)
        Me.BunifuGaugeV1.Suffix = ""
        Me.BunifuGaugeV1.TabIndex = 54
        Me.BunifuGaugeV1.Thickness = 10
        Me.BunifuGaugeV1.Value = 0
        '
        'TrackBarV1
        '
        Me.TrackBarV1.Location = New System.Drawing.Point(14, 107)
        Me.TrackBarV1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TrackBarV1.Maximum = 99
        Me.TrackBarV1.Name = "TrackBarV1"
        Me.TrackBarV1.Size = New System.Drawing.Size(114, 45)
        Me.TrackBarV1.TabIndex = 52
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(43, 210)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 17)
        Me.Label12.TabIndex = 71
        Me.Label12.Text = "PUMP2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(43, 5)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 17)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "PUMP1"
        '
        'BunifuGaugeP2
        '
        Me.BunifuGaugeP2.BackgroundImage = CType(resources.GetObject("BunifuGaugeP2.BackgroundImage"), System.Drawing.Image)
        Me.BunifuGaugeP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuGaugeP2.Location = New System.Drawing.Point(2, 210)
        Me.BunifuGaugeP2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BunifuGaugeP2.Name = "BunifuGaugeP2"
        Me.BunifuGaugeP2.ProgressBgColor = System.Drawing.Color.Blue
        Me.BunifuGaugeP2.ProgressColor1 = System.Drawing.Color.Blue
        Me.BunifuGaugeP2.ProgressColor2 = System.Drawing.Color.Tomato
        Me.BunifuGaugeP2.Size = New System.Drawing.Size(134, 101)
        Me.BunifuGaugeP2.Suffix = ""
        Me.BunifuGaugeP2.TabIndex = 69
        Me.BunifuGaugeP2.Thickness = 10
        Me.BunifuGaugeP2.Value = 0
        '
        'TrackBarP2
        '
        Me.TrackBarP2.Location = New System.Drawing.Point(12, 316)
        Me.TrackBarP2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TrackBarP2.Maximum = 99
        Me.TrackBarP2.Name = "TrackBarP2"
        Me.TrackBarP2.Size = New System.Drawing.Size(114, 45)
        Me.TrackBarP2.TabIndex = 68
        '
        'BunifuGaugeP1
        '
        Me.BunifuGaugeP1.BackgroundImage = CType(resources.GetObject("BunifuGaugeP1.BackgroundImage"), System.Drawing.Image)
        Me.BunifuGaugeP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuGaugeP1.Location = New System.Drawing.Point(2, 4)
        Me.BunifuGaugeP1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BunifuGaugeP1.Name = "BunifuGaugeP1"
        Me.BunifuGaugeP1.ProgressBgColor = System.Drawing.Color.Magenta
        Me.BunifuGaugeP1.ProgressColor1 = System.Drawing.Color.Fuchsia
        Me.BunifuGaugeP1.ProgressColor2 = System.Drawing.Color.Tomato
        Me.BunifuGaugeP1.Size = New System.Drawing.Size(134, 101)
        Me.BunifuGaugeP1.Suffix = ""
        Me.BunifuGaugeP1.TabIndex = 67
        Me.BunifuGaugeP1.Thickness = 10
        Me.BunifuGaugeP1.Value = 0
        '
        'TrackBarP1
        '
        Me.TrackBarP1.Location = New System.Drawing.Point(12, 110)
        Me.TrackBarP1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TrackBarP1.Maximum = 99
        Me.TrackBarP1.Name = "TrackBarP1"
        Me.TrackBarP1.Size = New System.Drawing.Size(114, 45)
        Me.TrackBarP1.TabIndex = 66
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button_pump2_dec)
        Me.Panel3.Controls.Add(Me.Button_pump2_inc)
        Me.Panel3.Controls.Add(Me.Button_pump1_dec)
        Me.Panel3.Controls.Add(Me.Button_pump1_inc)
        Me.Panel3.Controls.Add(Me.Buttonoff2)
        Me.Panel3.Controls.Add(Me.Buttonoff1)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.TrackBarP1)
        Me.Panel3.Controls.Add(Me.TrackBarP2)
        Me.Panel3.Controls.Add(Me.BunifuGaugeP2)
        Me.Panel3.Controls.Add(Me.BunifuGaugeP1)
        Me.Panel3.Location = New System.Drawing.Point(202, 173)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(195, 450)
        Me.Panel3.TabIndex = 72
        '
        'Button_pump2_dec
        '
        Me.Button_pump2_dec.Location = New System.Drawing.Point(142, 301)
        Me.Button_pump2_dec.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button_pump2_dec.Name = "Button_pump2_dec"
        Me.Button_pump2_dec.Size = New System.Drawing.Size(46, 33)
        Me.Button_pump2_dec.TabIndex = 79
        Me.Button_pump2_dec.Text = "--"
        Me.Button_pump2_dec.UseVisualStyleBackColor = True
        '
        'Button_pump2_inc
        '
        Me.Button_pump2_inc.Location = New System.Drawing.Point(142, 264)
        Me.Button_pump2_inc.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button_pump2_inc.Name = "Button_pump2_inc"
        Me.Button_pump2_inc.Size = New System.Drawing.Size(46, 33)
        Me.Button_pump2_inc.TabIndex = 78
        Me.Button_pump2_inc.Text = "++"
        Me.Button_pump2_inc.UseVisualStyleBackColor = True
        '
        'Button_pump1_dec
        '
        Me.Button_pump1_dec.Location = New System.Drawing.Point(142, 93)
        Me.Button_pump1_dec.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button_pump1_dec.Name = "Button_pump1_dec"
        Me.Button_pump1_dec.Size = New System.Drawing.Size(46, 33)
        Me.Button_pump1_dec.TabIndex = 77
        Me.Button_pump1_dec.Text = "--"
        Me.Button_pump1_dec.UseVisualStyleBackColor = True
        '
        'Button_pump1_inc
        '
        Me.Button_pump1_inc.Location = New System.Drawing.Point(142, 58)
        Me.Button_pump1_inc.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button_pump1_inc.Name = "Button_pump1_inc"
        Me.Button_pump1_inc.Size = New System.Drawing.Size(46, 33)
        Me.Button_pump1_inc.TabIndex = 76
        Me.Button_pump1_inc.Text = "++"
        Me.Button_pump1_inc.UseVisualStyleBackColor = True
        '
        'Buttonoff2
        '
        Me.Buttonoff2.Location = New System.Drawing.Point(12, 349)
        Me.Buttonoff2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Buttonoff2.Name = "Buttonoff2"
        Me.Buttonoff2.Size = New System.Drawing.Size(114, 36)
        Me.Buttonoff2.TabIndex = 75
        Me.Buttonoff2.Text = "OFF"
        Me.Buttonoff2.UseVisualStyleBackColor = True
        '
        'Buttonoff1
        '
        Me.Buttonoff1.Location = New System.Drawing.Point(12, 141)
        Me.Buttonoff1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Buttonoff1.Name = "Buttonoff1"
        Me.Buttonoff1.Size = New System.Drawing.Size(114, 36)
        Me.Buttonoff1.TabIndex = 73
        Me.Buttonoff1.Text = "OFF"
        Me.Buttonoff1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button_bypass1_calibrate)
        InitializePanelsAndValve3Steps()
        InitializeFlow2Steps()
        InitializeFlow2And1Steps()
        InitializeFlow1StepsAndSetting()
        InitializeSettingAndSideBar()

    End Sub
End Class
