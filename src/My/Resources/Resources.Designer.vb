Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Public Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ZENDAREL.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Public ReadOnly Property auto_delay() As String
            Get
                Return ResourceManager.GetString("auto_delay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property auto_flow1() As String
            Get
                Return ResourceManager.GetString("auto_flow1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property auto_flow2() As String
            Get
                Return ResourceManager.GetString("auto_flow2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property auto_flow3() As String
            Get
                Return ResourceManager.GetString("auto_flow3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_00() As String
            Get
                Return ResourceManager.GetString("bypass1_00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_01() As String
            Get
                Return ResourceManager.GetString("bypass1_01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_02() As String
            Get
                Return ResourceManager.GetString("bypass1_02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_03() As String
            Get
                Return ResourceManager.GetString("bypass1_03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_04() As String
            Get
                Return ResourceManager.GetString("bypass1_04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_05() As String
            Get
                Return ResourceManager.GetString("bypass1_05", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_06() As String
            Get
                Return ResourceManager.GetString("bypass1_06", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_07() As String
            Get
                Return ResourceManager.GetString("bypass1_07", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_08() As String
            Get
                Return ResourceManager.GetString("bypass1_08", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_09() As String
            Get
                Return ResourceManager.GetString("bypass1_09", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_10() As String
            Get
                Return ResourceManager.GetString("bypass1_10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_11() As String
            Get
                Return ResourceManager.GetString("bypass1_11", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_12() As String
            Get
                Return ResourceManager.GetString("bypass1_12", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_13() As String
            Get
                Return ResourceManager.GetString("bypass1_13", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_14() As String
            Get
                Return ResourceManager.GetString("bypass1_14", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_15() As String
            Get
                Return ResourceManager.GetString("bypass1_15", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_16() As String
            Get
                Return ResourceManager.GetString("bypass1_16", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_17() As String
            Get
                Return ResourceManager.GetString("bypass1_17", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_18() As String
            Get
                Return ResourceManager.GetString("bypass1_18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_19() As String
            Get
                Return ResourceManager.GetString("bypass1_19", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_20() As String
            Get
                Return ResourceManager.GetString("bypass1_20", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_21() As String
            Get
                Return ResourceManager.GetString("bypass1_21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_22() As String
            Get
                Return ResourceManager.GetString("bypass1_22", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_23() As String
            Get
                Return ResourceManager.GetString("bypass1_23", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_24() As String
            Get
                Return ResourceManager.GetString("bypass1_24", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_25() As String
            Get
                Return ResourceManager.GetString("bypass1_25", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_26() As String
            Get
                Return ResourceManager.GetString("bypass1_26", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_27() As String
            Get
                Return ResourceManager.GetString("bypass1_27", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_28() As String
            Get
                Return ResourceManager.GetString("bypass1_28", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_29() As String
            Get
                Return ResourceManager.GetString("bypass1_29", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass1_30() As String
            Get
                Return ResourceManager.GetString("bypass1_30", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_00() As String
            Get
                Return ResourceManager.GetString("bypass2_00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_03() As String
            Get
                Return ResourceManager.GetString("bypass2_03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_04() As String
            Get
                Return ResourceManager.GetString("bypass2_04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_05() As String
            Get
                Return ResourceManager.GetString("bypass2_05", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_06() As String
            Get
                Return ResourceManager.GetString("bypass2_06", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_07() As String
            Get
                Return ResourceManager.GetString("bypass2_07", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_08() As String
            Get
                Return ResourceManager.GetString("bypass2_08", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_09() As String
            Get
                Return ResourceManager.GetString("bypass2_09", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_10() As String
            Get
                Return ResourceManager.GetString("bypass2_10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_11() As String
            Get
                Return ResourceManager.GetString("bypass2_11", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_12() As String
            Get
                Return ResourceManager.GetString("bypass2_12", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_13() As String
            Get
                Return ResourceManager.GetString("bypass2_13", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_14() As String
            Get
                Return ResourceManager.GetString("bypass2_14", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_15() As String
            Get
                Return ResourceManager.GetString("bypass2_15", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_16() As String
            Get
                Return ResourceManager.GetString("bypass2_16", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_17() As String
            Get
                Return ResourceManager.GetString("bypass2_17", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_18() As String
            Get
                Return ResourceManager.GetString("bypass2_18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_19() As String
            Get
                Return ResourceManager.GetString("bypass2_19", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_20() As String
            Get
                Return ResourceManager.GetString("bypass2_20", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_21() As String
            Get
                Return ResourceManager.GetString("bypass2_21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_22() As String
            Get
                Return ResourceManager.GetString("bypass2_22", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_23() As String
            Get
                Return ResourceManager.GetString("bypass2_23", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_24() As String
            Get
                Return ResourceManager.GetString("bypass2_24", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_25() As String
            Get
                Return ResourceManager.GetString("bypass2_25", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_26() As String
            Get
                Return ResourceManager.GetString("bypass2_26", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_27() As String
            Get
                Return ResourceManager.GetString("bypass2_27", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_28() As String
            Get
                Return ResourceManager.GetString("bypass2_28", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_29() As String
            Get
                Return ResourceManager.GetString("bypass2_29", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property bypass2_30() As String
            Get
                Return ResourceManager.GetString("bypass2_30", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_00() As String
            Get
                Return ResourceManager.GetString("pump1_00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_01() As String
            Get
                Return ResourceManager.GetString("pump1_01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_02() As String
            Get
                Return ResourceManager.GetString("pump1_02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_03() As String
            Get
                Return ResourceManager.GetString("pump1_03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_04() As String
            Get
                Return ResourceManager.GetString("pump1_04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_05() As String
            Get
                Return ResourceManager.GetString("pump1_05", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_06() As String
            Get
                Return ResourceManager.GetString("pump1_06", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_07() As String
            Get
                Return ResourceManager.GetString("pump1_07", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_08() As String
            Get
                Return ResourceManager.GetString("pump1_08", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_09() As String
            Get
                Return ResourceManager.GetString("pump1_09", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_10() As String
            Get
                Return ResourceManager.GetString("pump1_10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_11() As String
            Get
                Return ResourceManager.GetString("pump1_11", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_12() As String
            Get
                Return ResourceManager.GetString("pump1_12", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_13() As String
            Get
                Return ResourceManager.GetString("pump1_13", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_14() As String
            Get
                Return ResourceManager.GetString("pump1_14", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_15() As String
            Get
                Return ResourceManager.GetString("pump1_15", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_16() As String
            Get
                Return ResourceManager.GetString("pump1_16", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_17() As String
            Get
                Return ResourceManager.GetString("pump1_17", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_18() As String
            Get
                Return ResourceManager.GetString("pump1_18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_19() As String
            Get
                Return ResourceManager.GetString("pump1_19", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_20() As String
            Get
                Return ResourceManager.GetString("pump1_20", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_21() As String
            Get
                Return ResourceManager.GetString("pump1_21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_22() As String
            Get
                Return ResourceManager.GetString("pump1_22", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_23() As String
            Get
                Return ResourceManager.GetString("pump1_23", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_24() As String
            Get
                Return ResourceManager.GetString("pump1_24", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_25() As String
            Get
                Return ResourceManager.GetString("pump1_25", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_26() As String
            Get
                Return ResourceManager.GetString("pump1_26", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_27() As String
            Get
                Return ResourceManager.GetString("pump1_27", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_28() As String
            Get
                Return ResourceManager.GetString("pump1_28", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_29() As String
            Get
                Return ResourceManager.GetString("pump1_29", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump1_30() As String
            Get
                Return ResourceManager.GetString("pump1_30", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_00() As String
            Get
                Return ResourceManager.GetString("pump2_00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_01() As String
            Get
                Return ResourceManager.GetString("pump2_01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_03() As String
            Get
                Return ResourceManager.GetString("pump2_03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_04() As String
            Get
                Return ResourceManager.GetString("pump2_04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_05() As String
            Get
                Return ResourceManager.GetString("pump2_05", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_06() As String
            Get
                Return ResourceManager.GetString("pump2_06", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_07() As String
            Get
                Return ResourceManager.GetString("pump2_07", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_08() As String
            Get
                Return ResourceManager.GetString("pump2_08", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_09() As String
            Get
                Return ResourceManager.GetString("pump2_09", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_10() As String
            Get
                Return ResourceManager.GetString("pump2_10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_11() As String
            Get
                Return ResourceManager.GetString("pump2_11", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_12() As String
            Get
                Return ResourceManager.GetString("pump2_12", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_13() As String
            Get
                Return ResourceManager.GetString("pump2_13", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_14() As String
            Get
                Return ResourceManager.GetString("pump2_14", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_15() As String
            Get
                Return ResourceManager.GetString("pump2_15", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_16() As String
            Get
                Return ResourceManager.GetString("pump2_16", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_17() As String
            Get
                Return ResourceManager.GetString("pump2_17", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_18() As String
            Get
                Return ResourceManager.GetString("pump2_18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_19() As String
            Get
                Return ResourceManager.GetString("pump2_19", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_20() As String
            Get
                Return ResourceManager.GetString("pump2_20", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_21() As String
            Get
                Return ResourceManager.GetString("pump2_21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_22() As String
            Get
                Return ResourceManager.GetString("pump2_22", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_23() As String
            Get
                Return ResourceManager.GetString("pump2_23", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_24() As String
            Get
                Return ResourceManager.GetString("pump2_24", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_25() As String
            Get
                Return ResourceManager.GetString("pump2_25", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_26() As String
            Get
                Return ResourceManager.GetString("pump2_26", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_27() As String
            Get
                Return ResourceManager.GetString("pump2_27", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_28() As String
            Get
                Return ResourceManager.GetString("pump2_28", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_29() As String
            Get
                Return ResourceManager.GetString("pump2_29", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property pump2_30() As String
            Get
                Return ResourceManager.GetString("pump2_30", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property record_file_name() As String
            Get
                Return ResourceManager.GetString("record_file_name", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property record_time() As String
            Get
                Return ResourceManager.GetString("record_time", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property semi_delay() As String
            Get
                Return ResourceManager.GetString("semi_delay", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property semi_flow1() As String
            Get
                Return ResourceManager.GetString("semi_flow1", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property semi_flow2() As String
            Get
                Return ResourceManager.GetString("semi_flow2", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property semi_flow3() As String
            Get
                Return ResourceManager.GetString("semi_flow3", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_00() As String
            Get
                Return ResourceManager.GetString("valve1_00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_01() As String
            Get
                Return ResourceManager.GetString("valve1_01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_02() As String
            Get
                Return ResourceManager.GetString("valve1_02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_03() As String
            Get
                Return ResourceManager.GetString("valve1_03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_04() As String
            Get
                Return ResourceManager.GetString("valve1_04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_05() As String
            Get
                Return ResourceManager.GetString("valve1_05", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_06() As String
            Get
                Return ResourceManager.GetString("valve1_06", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_07() As String
            Get
                Return ResourceManager.GetString("valve1_07", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_08() As String
            Get
                Return ResourceManager.GetString("valve1_08", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_09() As String
            Get
                Return ResourceManager.GetString("valve1_09", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_10() As String
            Get
                Return ResourceManager.GetString("valve1_10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_11() As String
            Get
                Return ResourceManager.GetString("valve1_11", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_12() As String
            Get
                Return ResourceManager.GetString("valve1_12", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_13() As String
            Get
                Return ResourceManager.GetString("valve1_13", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_14() As String
            Get
                Return ResourceManager.GetString("valve1_14", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_15() As String
            Get
                Return ResourceManager.GetString("valve1_15", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_16() As String
            Get
                Return ResourceManager.GetString("valve1_16", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_17() As String
            Get
                Return ResourceManager.GetString("valve1_17", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_18() As String
            Get
                Return ResourceManager.GetString("valve1_18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_19() As String
            Get
                Return ResourceManager.GetString("valve1_19", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_20() As String
            Get
                Return ResourceManager.GetString("valve1_20", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_21() As String
            Get
                Return ResourceManager.GetString("valve1_21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_22() As String
            Get
                Return ResourceManager.GetString("valve1_22", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_23() As String
            Get
                Return ResourceManager.GetString("valve1_23", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_24() As String
            Get
                Return ResourceManager.GetString("valve1_24", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_25() As String
            Get
                Return ResourceManager.GetString("valve1_25", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_26() As String
            Get
                Return ResourceManager.GetString("valve1_26", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_27() As String
            Get
                Return ResourceManager.GetString("valve1_27", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_28() As String
            Get
                Return ResourceManager.GetString("valve1_28", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_29() As String
            Get
                Return ResourceManager.GetString("valve1_29", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve1_30() As String
            Get
                Return ResourceManager.GetString("valve1_30", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_00() As String
            Get
                Return ResourceManager.GetString("valve2_00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_01() As String
            Get
                Return ResourceManager.GetString("valve2_01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_03() As String
            Get
                Return ResourceManager.GetString("valve2_03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_04() As String
            Get
                Return ResourceManager.GetString("valve2_04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_05() As String
            Get
                Return ResourceManager.GetString("valve2_05", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_06() As String
            Get
                Return ResourceManager.GetString("valve2_06", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_07() As String
            Get
                Return ResourceManager.GetString("valve2_07", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_08() As String
            Get
                Return ResourceManager.GetString("valve2_08", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_09() As String
            Get
                Return ResourceManager.GetString("valve2_09", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_10() As String
            Get
                Return ResourceManager.GetString("valve2_10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_11() As String
            Get
                Return ResourceManager.GetString("valve2_11", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_12() As String
            Get
                Return ResourceManager.GetString("valve2_12", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_13() As String
            Get
                Return ResourceManager.GetString("valve2_13", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_14() As String
            Get
                Return ResourceManager.GetString("valve2_14", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_15() As String
            Get
                Return ResourceManager.GetString("valve2_15", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_16() As String
            Get
                Return ResourceManager.GetString("valve2_16", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_17() As String
            Get
                Return ResourceManager.GetString("valve2_17", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_18() As String
            Get
                Return ResourceManager.GetString("valve2_18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_19() As String
            Get
                Return ResourceManager.GetString("valve2_19", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_20() As String
            Get
                Return ResourceManager.GetString("valve2_20", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_21() As String
            Get
                Return ResourceManager.GetString("valve2_21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_22() As String
            Get
                Return ResourceManager.GetString("valve2_22", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_23() As String
            Get
                Return ResourceManager.GetString("valve2_23", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_24() As String
            Get
                Return ResourceManager.GetString("valve2_24", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_25() As String
            Get
                Return ResourceManager.GetString("valve2_25", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_26() As String
            Get
                Return ResourceManager.GetString("valve2_26", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_27() As String
            Get
                Return ResourceManager.GetString("valve2_27", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_28() As String
            Get
                Return ResourceManager.GetString("valve2_28", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_29() As String
            Get
                Return ResourceManager.GetString("valve2_29", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve2_30() As String
            Get
                Return ResourceManager.GetString("valve2_30", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_00() As String
            Get
                Return ResourceManager.GetString("valve3_00", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_01() As String
            Get
                Return ResourceManager.GetString("valve3_01", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_02() As String
            Get
                Return ResourceManager.GetString("valve3_02", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_03() As String
            Get
                Return ResourceManager.GetString("valve3_03", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_04() As String
            Get
                Return ResourceManager.GetString("valve3_04", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_05() As String
            Get
                Return ResourceManager.GetString("valve3_05", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_06() As String
            Get
                Return ResourceManager.GetString("valve3_06", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_07() As String
            Get
                Return ResourceManager.GetString("valve3_07", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_08() As String
            Get
                Return ResourceManager.GetString("valve3_08", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_09() As String
            Get
                Return ResourceManager.GetString("valve3_09", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_10() As String
            Get
                Return ResourceManager.GetString("valve3_10", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_11() As String
            Get
                Return ResourceManager.GetString("valve3_11", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_12() As String
            Get
                Return ResourceManager.GetString("valve3_12", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_13() As String
            Get
                Return ResourceManager.GetString("valve3_13", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_14() As String
            Get
                Return ResourceManager.GetString("valve3_14", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_15() As String
            Get
                Return ResourceManager.GetString("valve3_15", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_16() As String
            Get
                Return ResourceManager.GetString("valve3_16", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_17() As String
            Get
                Return ResourceManager.GetString("valve3_17", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_18() As String
            Get
                Return ResourceManager.GetString("valve3_18", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_19() As String
            Get
                Return ResourceManager.GetString("valve3_19", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_20() As String
            Get
                Return ResourceManager.GetString("valve3_20", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_21() As String
            Get
                Return ResourceManager.GetString("valve3_21", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_22() As String
            Get
                Return ResourceManager.GetString("valve3_22", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_23() As String
            Get
                Return ResourceManager.GetString("valve3_23", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_24() As String
            Get
                Return ResourceManager.GetString("valve3_24", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_25() As String
            Get
                Return ResourceManager.GetString("valve3_25", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_26() As String
            Get
                Return ResourceManager.GetString("valve3_26", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_27() As String
            Get
                Return ResourceManager.GetString("valve3_27", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_28() As String
            Get
                Return ResourceManager.GetString("valve3_28", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_29() As String
            Get
                Return ResourceManager.GetString("valve3_29", resourceCulture)
            End Get
        End Property

        Public ReadOnly Property valve3_30() As String
            Get
                Return ResourceManager.GetString("valve3_30", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
