' Saves the form's entry grid to per-user settings when the save button is clicked. Seven rows of
' 31 text boxes each have their text copied into settings properties of matching names, and then
' one call writes the settings out. Each row pairs a control prefix with a settings prefix: v1
' with valve1, P1 with pump1, B1 with bypass1, and so on. The two-digit column suffix, 00 through
' 30, is the same on both sides. Nothing is parsed, checked or converted here, so the stored
' settings hold exactly the text the boxes showed at the moment of the click.
Imports System.IO.Ports
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' The Handles clause wires this to the button, so it runs on the UI thread and can read every
    ''' box's Text directly. It makes 217 assignments (7 rows × 31 columns) and then calls Save
    ''' once. The assignments only change the in-memory settings object. Any new row must therefore
    ''' be added before the Save call, or its values will not be persisted by this click.
    ''' </summary>
    Private Sub Button_saveconfig_Click(sender As Object, e As EventArgs) Handles Button_saveconfig.Click
        ' Valve 1 row. Each Text_control_v1_NN box feeds valve1_NN with the same NN; for example,
        ' Text_control_v1_05 ends up in valve1_05. These assignments compile only because the
        ' properties are user-scoped, since application-scoped settings are generated as
        ' read-only. The raw string is stored as typed, including text that is not a number.
        My.Settings.valve1_00 = Text_control_v1_00.Text
        My.Settings.valve1_01 = Text_control_v1_01.Text
        My.Settings.valve1_02 = Text_control_v1_02.Text
        My.Settings.valve1_03 = Text_control_v1_03.Text
        My.Settings.valve1_04 = Text_control_v1_04.Text
        My.Settings.valve1_05 = Text_control_v1_05.Text
        My.Settings.valve1_06 = Text_control_v1_06.Text
        My.Settings.valve1_07 = Text_control_v1_07.Text
        My.Settings.valve1_08 = Text_control_v1_08.Text
        My.Settings.valve1_09 = Text_control_v1_09.Text
        My.Settings.valve1_10 = Text_control_v1_10.Text
        My.Settings.valve1_11 = Text_control_v1_11.Text
        My.Settings.valve1_12 = Text_control_v1_12.Text
        My.Settings.valve1_13 = Text_control_v1_13.Text
        My.Settings.valve1_14 = Text_control_v1_14.Text
        My.Settings.valve1_15 = Text_control_v1_15.Text
        My.Settings.valve1_16 = Text_control_v1_16.Text
        My.Settings.valve1_17 = Text_control_v1_17.Text
        My.Settings.valve1_18 = Text_control_v1_18.Text
        My.Settings.valve1_19 = Text_control_v1_19.Text
        My.Settings.valve1_20 = Text_control_v1_20.Text
        My.Settings.valve1_21 = Text_control_v1_21.Text
        My.Settings.valve1_22 = Text_control_v1_22.Text
        My.Settings.valve1_23 = Text_control_v1_23.Text
        My.Settings.valve1_24 = Text_control_v1_24.Text
        My.Settings.valve1_25 = Text_control_v1_25.Text
        My.Settings.valve1_26 = Text_control_v1_26.Text
        My.Settings.valve1_27 = Text_control_v1_27.Text
        My.Settings.valve1_28 = Text_control_v1_28.Text
        My.Settings.valve1_29 = Text_control_v1_29.Text
        ' Index 30 is the last column in every row. Extending a row means creating both a new
        ' settings property and a new text box first, because this handler refers to each by name
        ' and will not compile otherwise.
        My.Settings.valve1_30 = Text_control_v1_30.Text

        ' Valve 2 row, with the same 00–30 column mapping as valve 1. The rows share nothing but
        ' the naming pattern. If a v2 box were pointed at a valve1 property, it would silently
        ' replace valve 1's saved value with no error at run time.
        My.Settings.valve2_00 = Text_control_v2_00.Text
        My.Settings.valve2_01 = Text_control_v2_01.Text
        My.Settings.valve2_02 = Text_control_v2_02.Text
        My.Settings.valve2_03 = Text_control_v2_03.Text
        My.Settings.valve2_04 = Text_control_v2_04.Text
        My.Settings.valve2_05 = Text_control_v2_05.Text
        My.Settings.valve2_06 = Text_control_v2_06.Text
        My.Settings.valve2_07 = Text_control_v2_07.Text
        My.Settings.valve2_08 = Text_control_v2_08.Text
        My.Settings.valve2_09 = Text_control_v2_09.Text
        My.Settings.valve2_10 = Text_control_v2_10.Text
        My.Settings.valve2_11 = Text_control_v2_11.Text
        My.Settings.valve2_12 = Text_control_v2_12.Text
        My.Settings.valve2_13 = Text_control_v2_13.Text
        My.Settings.valve2_14 = Text_control_v2_14.Text
        My.Settings.valve2_15 = Text_control_v2_15.Text
        My.Settings.valve2_16 = Text_control_v2_16.Text
        My.Settings.valve2_17 = Text_control_v2_17.Text
        My.Settings.valve2_18 = Text_control_v2_18.Text
        My.Settings.valve2_19 = Text_control_v2_19.Text
        My.Settings.valve2_20 = Text_control_v2_20.Text
        My.Settings.valve2_21 = Text_control_v2_21.Text
        My.Settings.valve2_22 = Text_control_v2_22.Text
        My.Settings.valve2_23 = Text_control_v2_23.Text
        My.Settings.valve2_24 = Text_control_v2_24.Text
        My.Settings.valve2_25 = Text_control_v2_25.Text
        My.Settings.valve2_26 = Text_control_v2_26.Text
        My.Settings.valve2_27 = Text_control_v2_27.Text
        My.Settings.valve2_28 = Text_control_v2_28.Text
        My.Settings.valve2_29 = Text_control_v2_29.Text
        My.Settings.valve2_30 = Text_control_v2_30.Text

        ' Valve 3 row, mapped the same way. For example, the text of Text_control_v3_18 is stored
        ' in valve3_18.
        My.Settings.valve3_00 = Text_control_v3_00.Text
        My.Settings.valve3_01 = Text_control_v3_01.Text
        My.Settings.valve3_02 = Text_control_v3_02.Text
        My.Settings.valve3_03 = Text_control_v3_03.Text
        My.Settings.valve3_04 = Text_control_v3_04.Text
        My.Settings.valve3_05 = Text_control_v3_05.Text
        My.Settings.valve3_06 = Text_control_v3_06.Text
        My.Settings.valve3_07 = Text_control_v3_07.Text
        My.Settings.valve3_08 = Text_control_v3_08.Text
        My.Settings.valve3_09 = Text_control_v3_09.Text
        My.Settings.valve3_10 = Text_control_v3_10.Text
        My.Settings.valve3_11 = Text_control_v3_11.Text
        My.Settings.valve3_12 = Text_control_v3_12.Text
        My.Settings.valve3_13 = Text_control_v3_13.Text
        My.Settings.valve3_14 = Text_control_v3_14.Text
        My.Settings.valve3_15 = Text_control_v3_15.Text
        My.Settings.valve3_16 = Text_control_v3_16.Text
        My.Settings.valve3_17 = Text_control_v3_17.Text
        My.Settings.valve3_18 = Text_control_v3_18.Text
        My.Settings.valve3_19 = Text_control_v3_19.Text
        My.Settings.valve3_20 = Text_control_v3_20.Text
        My.Settings.valve3_21 = Text_control_v3_21.Text
        My.Settings.valve3_22 = Text_control_v3_22.Text
        My.Settings.valve3_23 = Text_control_v3_23.Text
        My.Settings.valve3_24 = Text_control_v3_24.Text
        My.Settings.valve3_25 = Text_control_v3_25.Text
        My.Settings.valve3_26 = Text_control_v3_26.Text
        My.Settings.valve3_27 = Text_control_v3_27.Text
        My.Settings.valve3_28 = Text_control_v3_28.Text
        My.Settings.valve3_29 = Text_control_v3_29.Text
        My.Settings.valve3_30 = Text_control_v3_30.Text

        ' The pump rows use an upper-case P in the control name but pump in the settings name. The
        ' link is purely by these names; for example, Text_control_P1_12 is stored in pump1_12.
        ' Renaming either side in the designer breaks this line at compile time rather than at run
        ' time.
        My.Settings.pump1_00 = Text_control_P1_00.Text
        My.Settings.pump1_01 = Text_control_P1_01.Text
        My.Settings.pump1_02 = Text_control_P1_02.Text
        My.Settings.pump1_03 = Text_control_P1_03.Text
        My.Settings.pump1_04 = Text_control_P1_04.Text
        My.Settings.pump1_05 = Text_control_P1_05.Text
        My.Settings.pump1_06 = Text_control_P1_06.Text
        My.Settings.pump1_07 = Text_control_P1_07.Text
        My.Settings.pump1_08 = Text_control_P1_08.Text
        My.Settings.pump1_09 = Text_control_P1_09.Text
        My.Settings.pump1_10 = Text_control_P1_10.Text
        My.Settings.pump1_11 = Text_control_P1_11.Text
        My.Settings.pump1_12 = Text_control_P1_12.Text
        My.Settings.pump1_13 = Text_control_P1_13.Text
        My.Settings.pump1_14 = Text_control_P1_14.Text
        My.Settings.pump1_15 = Text_control_P1_15.Text
        My.Settings.pump1_16 = Text_control_P1_16.Text
        My.Settings.pump1_17 = Text_control_P1_17.Text
        My.Settings.pump1_18 = Text_control_P1_18.Text
        My.Settings.pump1_19 = Text_control_P1_19.Text
        My.Settings.pump1_20 = Text_control_P1_20.Text
        My.Settings.pump1_21 = Text_control_P1_21.Text
        My.Settings.pump1_22 = Text_control_P1_22.Text
        My.Settings.pump1_23 = Text_control_P1_23.Text
        My.Settings.pump1_24 = Text_control_P1_24.Text
        My.Settings.pump1_25 = Text_control_P1_25.Text
        My.Settings.pump1_26 = Text_control_P1_26.Text
        My.Settings.pump1_27 = Text_control_P1_27.Text
        My.Settings.pump1_28 = Text_control_P1_28.Text
        My.Settings.pump1_29 = Text_control_P1_29.Text
        My.Settings.pump1_30 = Text_control_P1_30.Text

        ' Pump 2 row, which follows the same P-to-pump mapping; for example, Text_control_P2_07
        ' goes to pump2_07.
        My.Settings.pump2_00 = Text_control_P2_00.Text
        My.Settings.pump2_01 = Text_control_P2_01.Text
        My.Settings.pump2_02 = Text_control_P2_02.Text
        My.Settings.pump2_03 = Text_control_P2_03.Text
        My.Settings.pump2_04 = Text_control_P2_04.Text
        My.Settings.pump2_05 = Text_control_P2_05.Text
        My.Settings.pump2_06 = Text_control_P2_06.Text
        My.Settings.pump2_07 = Text_control_P2_07.Text
        My.Settings.pump2_08 = Text_control_P2_08.Text
        My.Settings.pump2_09 = Text_control_P2_09.Text
        My.Settings.pump2_10 = Text_control_P2_10.Text
        My.Settings.pump2_11 = Text_control_P2_11.Text
        My.Settings.pump2_12 = Text_control_P2_12.Text
        My.Settings.pump2_13 = Text_control_P2_13.Text
        My.Settings.pump2_14 = Text_control_P2_14.Text
        My.Settings.pump2_15 = Text_control_P2_15.Text
        My.Settings.pump2_16 = Text_control_P2_16.Text
        My.Settings.pump2_17 = Text_control_P2_17.Text
        My.Settings.pump2_18 = Text_control_P2_18.Text
        My.Settings.pump2_19 = Text_control_P2_19.Text
        My.Settings.pump2_20 = Text_control_P2_20.Text
        My.Settings.pump2_21 = Text_control_P2_21.Text
        My.Settings.pump2_22 = Text_control_P2_22.Text
        My.Settings.pump2_23 = Text_control_P2_23.Text
        My.Settings.pump2_24 = Text_control_P2_24.Text
        My.Settings.pump2_25 = Text_control_P2_25.Text
        My.Settings.pump2_26 = Text_control_P2_26.Text
        My.Settings.pump2_27 = Text_control_P2_27.Text
        My.Settings.pump2_28 = Text_control_P2_28.Text
        My.Settings.pump2_29 = Text_control_P2_29.Text
        My.Settings.pump2_30 = Text_control_P2_30.Text

        ' The bypass rows use a B prefix on the controls and bypass on the settings. For example,
        ' Text_control_B1_00 fills bypass1_00, which is the first column of this row.
        My.Settings.bypass1_00 = Text_control_B1_00.Text
        My.Settings.bypass1_01 = Text_control_B1_01.Text
        My.Settings.bypass1_02 = Text_control_B1_02.Text
        My.Settings.bypass1_03 = Text_control_B1_03.Text
        My.Settings.bypass1_04 = Text_control_B1_04.Text
        My.Settings.bypass1_05 = Text_control_B1_05.Text
        My.Settings.bypass1_06 = Text_control_B1_06.Text
        My.Settings.bypass1_07 = Text_control_B1_07.Text
        My.Settings.bypass1_08 = Text_control_B1_08.Text
        My.Settings.bypass1_09 = Text_control_B1_09.Text
        My.Settings.bypass1_10 = Text_control_B1_10.Text
        My.Settings.bypass1_11 = Text_control_B1_11.Text
        My.Settings.bypass1_12 = Text_control_B1_12.Text
        My.Settings.bypass1_13 = Text_control_B1_13.Text
        My.Settings.bypass1_14 = Text_control_B1_14.Text
        My.Settings.bypass1_15 = Text_control_B1_15.Text
        My.Settings.bypass1_16 = Text_control_B1_16.Text
        My.Settings.bypass1_17 = Text_control_B1_17.Text
        My.Settings.bypass1_18 = Text_control_B1_18.Text
        My.Settings.bypass1_19 = Text_control_B1_19.Text
        My.Settings.bypass1_20 = Text_control_B1_20.Text
        My.Settings.bypass1_21 = Text_control_B1_21.Text
        My.Settings.bypass1_22 = Text_control_B1_22.Text
        My.Settings.bypass1_23 = Text_control_B1_23.Text
        My.Settings.bypass1_24 = Text_control_B1_24.Text
        My.Settings.bypass1_25 = Text_control_B1_25.Text
        My.Settings.bypass1_26 = Text_control_B1_26.Text
        My.Settings.bypass1_27 = Text_control_B1_27.Text
        My.Settings.bypass1_28 = Text_control_B1_28.Text
        My.Settings.bypass1_29 = Text_control_B1_29.Text
        My.Settings.bypass1_30 = Text_control_B1_30.Text

        ' Bypass 2 row, the seventh and last row assigned before the write. For example,
        ' Text_control_B2_30 fills bypass2_30, which is the final one of the 217 values set by
        ' this handler.
        My.Settings.bypass2_00 = Text_control_B2_00.Text
        My.Settings.bypass2_01 = Text_control_B2_01.Text
        My.Settings.bypass2_02 = Text_control_B2_02.Text
        My.Settings.bypass2_03 = Text_control_B2_03.Text
        My.Settings.bypass2_04 = Text_control_B2_04.Text
        My.Settings.bypass2_05 = Text_control_B2_05.Text
        My.Settings.bypass2_06 = Text_control_B2_06.Text
        My.Settings.bypass2_07 = Text_control_B2_07.Text
        My.Settings.bypass2_08 = Text_control_B2_08.Text
        My.Settings.bypass2_09 = Text_control_B2_09.Text
        My.Settings.bypass2_10 = Text_control_B2_10.Text
        My.Settings.bypass2_11 = Text_control_B2_11.Text
        My.Settings.bypass2_12 = Text_control_B2_12.Text
        My.Settings.bypass2_13 = Text_control_B2_13.Text
        My.Settings.bypass2_14 = Text_control_B2_14.Text
        My.Settings.bypass2_15 = Text_control_B2_15.Text
        My.Settings.bypass2_16 = Text_control_B2_16.Text
        My.Settings.bypass2_17 = Text_control_B2_17.Text
        My.Settings.bypass2_18 = Text_control_B2_18.Text
        My.Settings.bypass2_19 = Text_control_B2_19.Text
        My.Settings.bypass2_20 = Text_control_B2_20.Text
        My.Settings.bypass2_21 = Text_control_B2_21.Text
        My.Settings.bypass2_22 = Text_control_B2_22.Text
        My.Settings.bypass2_23 = Text_control_B2_23.Text
        My.Settings.bypass2_24 = Text_control_B2_24.Text
        My.Settings.bypass2_25 = Text_control_B2_25.Text
        My.Settings.bypass2_26 = Text_control_B2_26.Text
        My.Settings.bypass2_27 = Text_control_B2_27.Text
        My.Settings.bypass2_28 = Text_control_B2_28.Text
        My.Settings.bypass2_29 = Text_control_B2_29.Text
        My.Settings.bypass2_30 = Text_control_B2_30.Text

        ' Writes the current values of all user-scoped settings, not just the ones set above, to
        ' the per-user configuration file. Saving once after every row means one click produces
        ' one consistent file. If this call threw, the in-memory settings would already hold the
        ' new text while the file still held the previous values.
        My.Settings.Save()
    End Sub

End Class
