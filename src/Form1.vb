' Holds the form's shared state as class-level fields, which default to Private here: a
' SerialPort, a receive-buffer index, many Double readings and limits, Integer timing and flow
' settings, a recording flag, and designer-managed controls. The controls are declared WithEvents,
' so their events can be wired with Handles clauses.
Imports System.IO.Ports
Imports System.Threading
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Variable"
    ''' <summary>
    ''' Class-level Dim is Private, so only this form's code can reach the port.
    ''' </summary>
    Dim _SerialPort As SerialPort
    ''' <summary>
    ''' Typed as the base Array, so reading its elements needs late binding or a cast.
    ''' </summary>
    Dim myPort As Array
    Dim rev_buffptr As Integer

    Dim valve_bypass1 As Integer
    Dim valve_bypass2 As Integer

    Dim textsplit() As String
    Dim isEdit As Boolean
    Dim count_time As Integer

    Dim tare As Double
    Dim aVal As Decimal
    ''' <summary>
    ''' In Visual Basic the trailing As Double applies to every name in the list, so all four are
    ''' Double.
    ''' </summary>
    Dim Div1, Div2, Div3, Div4 As Double

    ''' <summary>
    ''' Like the line above, all four names share the Double type.
    ''' </summary>
    Dim int_loadcell1, int_loadcell2, int_loadcell3, int_loadcell4 As Double
    Dim int_Data_A, int_Data_B As Double
    Dim int_Data_C, int_Data_D As Double
    Dim int_Over_A, int_Over_B As Double
    Dim int_Over_C, int_Over_D As Double
    Dim int_K_control As Double
    Dim int_K_Display As Double
    Dim int_W_control As Double
    Dim int_W_C_control As Double
    Dim int_WFC_control As Double

    Dim int_area As Double
    Dim int_area_cal As Double
    Dim int_Fix_dp1 As Double
    Dim int_K_count As Double


    'value setting
    Dim semi_auto_delay As Integer
    Dim auto_delay As Integer

    Dim semi_auto_flow1 As Integer
    Dim semi_auto_flow2 As Integer
    Dim semi_auto_flow3 As Integer

    Dim auto_flow1 As Integer
    Dim auto_flow2 As Integer
    Dim auto_flow3 As Integer

    Dim table_auto_flow1 As Integer
    Dim table_auto_flow2 As Integer
    Dim table_auto_flow3 As Integer

    Dim table_valve1 As Integer
    Dim table_valve2 As Integer
    Dim table_valve3 As Integer

    Dim table_pump1 As Integer
    Dim table_pump2 As Integer

    Dim table_bypass1 As Integer
    Dim table_bypass2 As Integer

    Dim SET_Counter As Double
    Dim LOOP_Counter As Double '#Wash
    Dim MAX_DATA As Double
    Dim MIN_DATA As Double '#Wash
    Dim Motor As Double
    Dim STATE As Double

    Dim dp_MAX_DATA As Double
    Dim dp_MIN_DATA As Double
    Dim dp_STATE As Double


    Dim sec_test As Integer

    Dim rec_delay As Integer
    Dim rec_delay_count As Integer
    Dim recording As Boolean

#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button_save_record As System.Windows.Forms.Button
    Friend WithEvents Label_MODE As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer_semi_auto As System.Windows.Forms.Timer
    Friend WithEvents Timer_auto As System.Windows.Forms.Timer
    Friend WithEvents Label136 As System.Windows.Forms.Label

End Class
