Namespace My

    ''' <summary>
    ''' The program's user-scoped settings: the step profile (7 x 31 cells), the semi-auto and auto rows
    ''' and delays, and the record file name and interval. Save keeps them in the user's settings file.
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_00() As String
            Get
                Return CType(Me("valve1_00"), String)
            End Get
            Set
                Me("valve1_00") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_01() As String
            Get
                Return CType(Me("valve1_01"), String)
            End Get
            Set
                Me("valve1_01") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_02() As String
            Get
                Return CType(Me("valve1_02"), String)
            End Get
            Set
                Me("valve1_02") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_03() As String
            Get
                Return CType(Me("valve1_03"), String)
            End Get
            Set
                Me("valve1_03") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_04() As String
            Get
                Return CType(Me("valve1_04"), String)
            End Get
            Set
                Me("valve1_04") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_05() As String
            Get
                Return CType(Me("valve1_05"), String)
            End Get
            Set
                Me("valve1_05") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_06() As String
            Get
                Return CType(Me("valve1_06"), String)
            End Get
            Set
                Me("valve1_06") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_07() As String
            Get
                Return CType(Me("valve1_07"), String)
            End Get
            Set
                Me("valve1_07") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_08() As String
            Get
                Return CType(Me("valve1_08"), String)
            End Get
            Set
                Me("valve1_08") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_09() As String
            Get
                Return CType(Me("valve1_09"), String)
            End Get
            Set
                Me("valve1_09") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_10() As String
            Get
                Return CType(Me("valve1_10"), String)
            End Get
            Set
                Me("valve1_10") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_11() As String
            Get
                Return CType(Me("valve1_11"), String)
            End Get
            Set
                Me("valve1_11") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_12() As String
            Get
                Return CType(Me("valve1_12"), String)
            End Get
            Set
                Me("valve1_12") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_13() As String
            Get
                Return CType(Me("valve1_13"), String)
            End Get
            Set
                Me("valve1_13") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_14() As String
            Get
                Return CType(Me("valve1_14"), String)
            End Get
            Set
                Me("valve1_14") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_15() As String
            Get
                Return CType(Me("valve1_15"), String)
            End Get
            Set
                Me("valve1_15") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_16() As String
            Get
                Return CType(Me("valve1_16"), String)
            End Get
            Set
                Me("valve1_16") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_17() As String
            Get
                Return CType(Me("valve1_17"), String)
            End Get
            Set
                Me("valve1_17") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_18() As String
            Get
                Return CType(Me("valve1_18"), String)
            End Get
            Set
                Me("valve1_18") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_19() As String
            Get
                Return CType(Me("valve1_19"), String)
            End Get
            Set
                Me("valve1_19") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_20() As String
            Get
                Return CType(Me("valve1_20"), String)
            End Get
            Set
                Me("valve1_20") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_21() As String
            Get
                Return CType(Me("valve1_21"), String)
            End Get
            Set
                Me("valve1_21") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_22() As String
            Get
                Return CType(Me("valve1_22"), String)
            End Get
            Set
                Me("valve1_22") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_23() As String
            Get
                Return CType(Me("valve1_23"), String)
            End Get
            Set
                Me("valve1_23") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_24() As String
            Get
                Return CType(Me("valve1_24"), String)
            End Get
            Set
                Me("valve1_24") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_25() As String
            Get
                Return CType(Me("valve1_25"), String)
            End Get
            Set
                Me("valve1_25") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_26() As String
            Get
                Return CType(Me("valve1_26"), String)
            End Get
            Set
                Me("valve1_26") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_27() As String
            Get
                Return CType(Me("valve1_27"), String)
            End Get
            Set
                Me("valve1_27") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_28() As String
            Get
                Return CType(Me("valve1_28"), String)
            End Get
            Set
                Me("valve1_28") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_29() As String
            Get
                Return CType(Me("valve1_29"), String)
            End Get
            Set
                Me("valve1_29") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve1_30() As String
            Get
                Return CType(Me("valve1_30"), String)
            End Get
            Set
                Me("valve1_30") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_00() As String
            Get
                Return CType(Me("valve2_00"), String)
            End Get
            Set
                Me("valve2_00") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_01() As String
            Get
                Return CType(Me("valve2_01"), String)
            End Get
            Set
                Me("valve2_01") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_02() As String
            Get
                Return CType(Me("valve2_02"), String)
            End Get
            Set
                Me("valve2_02") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_03() As String
            Get
                Return CType(Me("valve2_03"), String)
            End Get
            Set
                Me("valve2_03") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_04() As String
            Get
                Return CType(Me("valve2_04"), String)
            End Get
            Set
                Me("valve2_04") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_05() As String
            Get
                Return CType(Me("valve2_05"), String)
            End Get
            Set
                Me("valve2_05") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_06() As String
            Get
                Return CType(Me("valve2_06"), String)
            End Get
            Set
                Me("valve2_06") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_07() As String
            Get
                Return CType(Me("valve2_07"), String)
            End Get
            Set
                Me("valve2_07") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_08() As String
            Get
                Return CType(Me("valve2_08"), String)
            End Get
            Set
                Me("valve2_08") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_09() As String
            Get
                Return CType(Me("valve2_09"), String)
            End Get
            Set
                Me("valve2_09") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_10() As String
            Get
                Return CType(Me("valve2_10"), String)
            End Get
            Set
                Me("valve2_10") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_11() As String
            Get
                Return CType(Me("valve2_11"), String)
            End Get
            Set
                Me("valve2_11") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_12() As String
            Get
                Return CType(Me("valve2_12"), String)
            End Get
            Set
                Me("valve2_12") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_13() As String
            Get
                Return CType(Me("valve2_13"), String)
            End Get
            Set
                Me("valve2_13") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_14() As String
            Get
                Return CType(Me("valve2_14"), String)
            End Get
            Set
                Me("valve2_14") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_15() As String
            Get
                Return CType(Me("valve2_15"), String)
            End Get
            Set
                Me("valve2_15") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_16() As String
            Get
                Return CType(Me("valve2_16"), String)
            End Get
            Set
                Me("valve2_16") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_17() As String
            Get
                Return CType(Me("valve2_17"), String)
            End Get
            Set
                Me("valve2_17") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_18() As String
            Get
                Return CType(Me("valve2_18"), String)
            End Get
            Set
                Me("valve2_18") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_19() As String
            Get
                Return CType(Me("valve2_19"), String)
            End Get
            Set
                Me("valve2_19") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_20() As String
            Get
                Return CType(Me("valve2_20"), String)
            End Get
            Set
                Me("valve2_20") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_21() As String
            Get
                Return CType(Me("valve2_21"), String)
            End Get
            Set
                Me("valve2_21") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_22() As String
            Get
                Return CType(Me("valve2_22"), String)
            End Get
            Set
                Me("valve2_22") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_23() As String
            Get
                Return CType(Me("valve2_23"), String)
            End Get
            Set
                Me("valve2_23") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_24() As String
            Get
                Return CType(Me("valve2_24"), String)
            End Get
            Set
                Me("valve2_24") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_25() As String
            Get
                Return CType(Me("valve2_25"), String)
            End Get
            Set
                Me("valve2_25") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_26() As String
            Get
                Return CType(Me("valve2_26"), String)
            End Get
            Set
                Me("valve2_26") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_27() As String
            Get
                Return CType(Me("valve2_27"), String)
            End Get
            Set
                Me("valve2_27") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_28() As String
            Get
                Return CType(Me("valve2_28"), String)
            End Get
            Set
                Me("valve2_28") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_29() As String
            Get
                Return CType(Me("valve2_29"), String)
            End Get
            Set
                Me("valve2_29") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve2_30() As String
            Get
                Return CType(Me("valve2_30"), String)
            End Get
            Set
                Me("valve2_30") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_00() As String
            Get
                Return CType(Me("valve3_00"), String)
            End Get
            Set
                Me("valve3_00") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_01() As String
            Get
                Return CType(Me("valve3_01"), String)
            End Get
            Set
                Me("valve3_01") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_02() As String
            Get
                Return CType(Me("valve3_02"), String)
            End Get
            Set
                Me("valve3_02") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_03() As String
            Get
                Return CType(Me("valve3_03"), String)
            End Get
            Set
                Me("valve3_03") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_04() As String
            Get
                Return CType(Me("valve3_04"), String)
            End Get
            Set
                Me("valve3_04") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_05() As String
            Get
                Return CType(Me("valve3_05"), String)
            End Get
            Set
                Me("valve3_05") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_06() As String
            Get
                Return CType(Me("valve3_06"), String)
            End Get
            Set
                Me("valve3_06") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_07() As String
            Get
                Return CType(Me("valve3_07"), String)
            End Get
            Set
                Me("valve3_07") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_08() As String
            Get
                Return CType(Me("valve3_08"), String)
            End Get
            Set
                Me("valve3_08") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_09() As String
            Get
                Return CType(Me("valve3_09"), String)
            End Get
            Set
                Me("valve3_09") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_10() As String
            Get
                Return CType(Me("valve3_10"), String)
            End Get
            Set
                Me("valve3_10") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_11() As String
            Get
                Return CType(Me("valve3_11"), String)
            End Get
            Set
                Me("valve3_11") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_12() As String
            Get
                Return CType(Me("valve3_12"), String)
            End Get
            Set
                Me("valve3_12") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_13() As String
            Get
                Return CType(Me("valve3_13"), String)
            End Get
            Set
                Me("valve3_13") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_14() As String
            Get
                Return CType(Me("valve3_14"), String)
            End Get
            Set
                Me("valve3_14") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_15() As String
            Get
                Return CType(Me("valve3_15"), String)
            End Get
            Set
                Me("valve3_15") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_16() As String
            Get
                Return CType(Me("valve3_16"), String)
            End Get
            Set
                Me("valve3_16") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_17() As String
            Get
                Return CType(Me("valve3_17"), String)
            End Get
            Set
                Me("valve3_17") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_18() As String
            Get
                Return CType(Me("valve3_18"), String)
            End Get
            Set
                Me("valve3_18") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_19() As String
            Get
                Return CType(Me("valve3_19"), String)
            End Get
            Set
                Me("valve3_19") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_20() As String
            Get
                Return CType(Me("valve3_20"), String)
            End Get
            Set
                Me("valve3_20") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_21() As String
            Get
                Return CType(Me("valve3_21"), String)
            End Get
            Set
                Me("valve3_21") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_22() As String
            Get
                Return CType(Me("valve3_22"), String)
            End Get
            Set
                Me("valve3_22") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_23() As String
            Get
                Return CType(Me("valve3_23"), String)
            End Get
            Set
                Me("valve3_23") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_24() As String
            Get
                Return CType(Me("valve3_24"), String)
            End Get
            Set
                Me("valve3_24") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_25() As String
            Get
                Return CType(Me("valve3_25"), String)
            End Get
            Set
                Me("valve3_25") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_26() As String
            Get
                Return CType(Me("valve3_26"), String)
            End Get
            Set
                Me("valve3_26") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_27() As String
            Get
                Return CType(Me("valve3_27"), String)
            End Get
            Set
                Me("valve3_27") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_28() As String
            Get
                Return CType(Me("valve3_28"), String)
            End Get
            Set
                Me("valve3_28") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_29() As String
            Get
                Return CType(Me("valve3_29"), String)
            End Get
            Set
                Me("valve3_29") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property valve3_30() As String
            Get
                Return CType(Me("valve3_30"), String)
            End Get
            Set
                Me("valve3_30") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_00() As String
            Get
                Return CType(Me("pump1_00"), String)
            End Get
            Set
                Me("pump1_00") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_01() As String
            Get
                Return CType(Me("pump1_01"), String)
            End Get
            Set
                Me("pump1_01") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_02() As String
            Get
                Return CType(Me("pump1_02"), String)
            End Get
            Set
                Me("pump1_02") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_03() As String
            Get
                Return CType(Me("pump1_03"), String)
            End Get
            Set
                Me("pump1_03") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_04() As String
            Get
                Return CType(Me("pump1_04"), String)
            End Get
            Set
                Me("pump1_04") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_05() As String
            Get
                Return CType(Me("pump1_05"), String)
            End Get
            Set
                Me("pump1_05") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_06() As String
            Get
                Return CType(Me("pump1_06"), String)
            End Get
            Set
                Me("pump1_06") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_07() As String
            Get
                Return CType(Me("pump1_07"), String)
            End Get
            Set
                Me("pump1_07") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_08() As String
            Get
                Return CType(Me("pump1_08"), String)
            End Get
            Set
                Me("pump1_08") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_09() As String
            Get
                Return CType(Me("pump1_09"), String)
            End Get
            Set
                Me("pump1_09") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_10() As String
            Get
                Return CType(Me("pump1_10"), String)
            End Get
            Set
                Me("pump1_10") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_11() As String
            Get
                Return CType(Me("pump1_11"), String)
            End Get
            Set
                Me("pump1_11") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_12() As String
            Get
                Return CType(Me("pump1_12"), String)
            End Get
            Set
                Me("pump1_12") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_13() As String
            Get
                Return CType(Me("pump1_13"), String)
            End Get
            Set
                Me("pump1_13") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_14() As String
            Get
                Return CType(Me("pump1_14"), String)
            End Get
            Set
                Me("pump1_14") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_15() As String
            Get
                Return CType(Me("pump1_15"), String)
            End Get
            Set
                Me("pump1_15") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_16() As String
            Get
                Return CType(Me("pump1_16"), String)
            End Get
            Set
                Me("pump1_16") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_17() As String
            Get
                Return CType(Me("pump1_17"), String)
            End Get
            Set
                Me("pump1_17") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_18() As String
            Get
                Return CType(Me("pump1_18"), String)
            End Get
            Set
                Me("pump1_18") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_19() As String
            Get
                Return CType(Me("pump1_19"), String)
            End Get
            Set
                Me("pump1_19") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_20() As String
            Get
                Return CType(Me("pump1_20"), String)
            End Get
            Set
                Me("pump1_20") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_21() As String
            Get
                Return CType(Me("pump1_21"), String)
            End Get
            Set
                Me("pump1_21") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_22() As String
            Get
                Return CType(Me("pump1_22"), String)
            End Get
            Set
                Me("pump1_22") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_23() As String
            Get
                Return CType(Me("pump1_23"), String)
            End Get
            Set
                Me("pump1_23") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_24() As String
            Get
                Return CType(Me("pump1_24"), String)
            End Get
            Set
                Me("pump1_24") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_25() As String
            Get
                Return CType(Me("pump1_25"), String)
            End Get
            Set
                Me("pump1_25") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_26() As String
            Get
                Return CType(Me("pump1_26"), String)
            End Get
            Set
                Me("pump1_26") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_27() As String
            Get
                Return CType(Me("pump1_27"), String)
            End Get
            Set
                Me("pump1_27") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_28() As String
            Get
                Return CType(Me("pump1_28"), String)
            End Get
            Set
                Me("pump1_28") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_29() As String
            Get
                Return CType(Me("pump1_29"), String)
            End Get
            Set
                Me("pump1_29") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump1_30() As String
            Get
                Return CType(Me("pump1_30"), String)
            End Get
            Set
                Me("pump1_30") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_00() As String
            Get
                Return CType(Me("pump2_00"), String)
            End Get
            Set
                Me("pump2_00") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_01() As String
            Get
                Return CType(Me("pump2_01"), String)
            End Get
            Set
                Me("pump2_01") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_02() As String
            Get
                Return CType(Me("pump2_02"), String)
            End Get
            Set
                Me("pump2_02") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_03() As String
            Get
                Return CType(Me("pump2_03"), String)
            End Get
            Set
                Me("pump2_03") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_04() As String
            Get
                Return CType(Me("pump2_04"), String)
            End Get
            Set
                Me("pump2_04") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_05() As String
            Get
                Return CType(Me("pump2_05"), String)
            End Get
            Set
                Me("pump2_05") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_06() As String
            Get
                Return CType(Me("pump2_06"), String)
            End Get
            Set
                Me("pump2_06") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_07() As String
            Get
                Return CType(Me("pump2_07"), String)
            End Get
            Set
                Me("pump2_07") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_08() As String
            Get
                Return CType(Me("pump2_08"), String)
            End Get
            Set
                Me("pump2_08") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_09() As String
            Get
                Return CType(Me("pump2_09"), String)
            End Get
            Set
                Me("pump2_09") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_10() As String
            Get
                Return CType(Me("pump2_10"), String)
            End Get
            Set
                Me("pump2_10") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_11() As String
            Get
                Return CType(Me("pump2_11"), String)
            End Get
            Set
                Me("pump2_11") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_12() As String
            Get
                Return CType(Me("pump2_12"), String)
            End Get
            Set
                Me("pump2_12") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_13() As String
            Get
                Return CType(Me("pump2_13"), String)
            End Get
            Set
                Me("pump2_13") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_14() As String
            Get
                Return CType(Me("pump2_14"), String)
            End Get
            Set
                Me("pump2_14") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_15() As String
            Get
                Return CType(Me("pump2_15"), String)
            End Get
            Set
                Me("pump2_15") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_16() As String
            Get
                Return CType(Me("pump2_16"), String)
            End Get
            Set
                Me("pump2_16") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_17() As String
            Get
                Return CType(Me("pump2_17"), String)
            End Get
            Set
                Me("pump2_17") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_18() As String
            Get
                Return CType(Me("pump2_18"), String)
            End Get
            Set
                Me("pump2_18") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_19() As String
            Get
                Return CType(Me("pump2_19"), String)
            End Get
            Set
                Me("pump2_19") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_20() As String
            Get
                Return CType(Me("pump2_20"), String)
            End Get
            Set
                Me("pump2_20") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_21() As String
            Get
                Return CType(Me("pump2_21"), String)
            End Get
            Set
                Me("pump2_21") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_22() As String
            Get
                Return CType(Me("pump2_22"), String)
            End Get
            Set
                Me("pump2_22") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_23() As String
            Get
                Return CType(Me("pump2_23"), String)
            End Get
            Set
                Me("pump2_23") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_24() As String
            Get
                Return CType(Me("pump2_24"), String)
            End Get
            Set
                Me("pump2_24") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_25() As String
            Get
                Return CType(Me("pump2_25"), String)
            End Get
            Set
                Me("pump2_25") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_26() As String
            Get
                Return CType(Me("pump2_26"), String)
            End Get
            Set
                Me("pump2_26") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_27() As String
            Get
                Return CType(Me("pump2_27"), String)
            End Get
            Set
                Me("pump2_27") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_28() As String
            Get
                Return CType(Me("pump2_28"), String)
            End Get
            Set
                Me("pump2_28") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_29() As String
            Get
                Return CType(Me("pump2_29"), String)
            End Get
            Set
                Me("pump2_29") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property pump2_30() As String
            Get
                Return CType(Me("pump2_30"), String)
            End Get
            Set
                Me("pump2_30") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_00() As String
            Get
                Return CType(Me("bypass1_00"), String)
            End Get
            Set
                Me("bypass1_00") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_01() As String
            Get
                Return CType(Me("bypass1_01"), String)
            End Get
            Set
                Me("bypass1_01") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_02() As String
            Get
                Return CType(Me("bypass1_02"), String)
            End Get
            Set
                Me("bypass1_02") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_03() As String
            Get
                Return CType(Me("bypass1_03"), String)
            End Get
            Set
                Me("bypass1_03") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_04() As String
            Get
                Return CType(Me("bypass1_04"), String)
            End Get
            Set
                Me("bypass1_04") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_05() As String
            Get
                Return CType(Me("bypass1_05"), String)
            End Get
            Set
                Me("bypass1_05") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_06() As String
            Get
                Return CType(Me("bypass1_06"), String)
            End Get
            Set
                Me("bypass1_06") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_07() As String
            Get
                Return CType(Me("bypass1_07"), String)
            End Get
            Set
                Me("bypass1_07") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_08() As String
            Get
                Return CType(Me("bypass1_08"), String)
            End Get
            Set
                Me("bypass1_08") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_09() As String
            Get
                Return CType(Me("bypass1_09"), String)
            End Get
            Set
                Me("bypass1_09") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_10() As String
            Get
                Return CType(Me("bypass1_10"), String)
            End Get
            Set
                Me("bypass1_10") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_11() As String
            Get
                Return CType(Me("bypass1_11"), String)
            End Get
            Set
                Me("bypass1_11") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_12() As String
            Get
                Return CType(Me("bypass1_12"), String)
            End Get
            Set
                Me("bypass1_12") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_13() As String
            Get
                Return CType(Me("bypass1_13"), String)
            End Get
            Set
                Me("bypass1_13") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_14() As String
            Get
                Return CType(Me("bypass1_14"), String)
            End Get
            Set
                Me("bypass1_14") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_15() As String
            Get
                Return CType(Me("bypass1_15"), String)
            End Get
            Set
                Me("bypass1_15") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_16() As String
            Get
                Return CType(Me("bypass1_16"), String)
            End Get
            Set
                Me("bypass1_16") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_17() As String
            Get
                Return CType(Me("bypass1_17"), String)
            End Get
            Set
                Me("bypass1_17") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_18() As String
            Get
                Return CType(Me("bypass1_18"), String)
            End Get
            Set
                Me("bypass1_18") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_19() As String
            Get
                Return CType(Me("bypass1_19"), String)
            End Get
            Set
                Me("bypass1_19") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_20() As String
            Get
                Return CType(Me("bypass1_20"), String)
            End Get
            Set
                Me("bypass1_20") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_21() As String
            Get
                Return CType(Me("bypass1_21"), String)
            End Get
            Set
                Me("bypass1_21") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_22() As String
            Get
                Return CType(Me("bypass1_22"), String)
            End Get
            Set
                Me("bypass1_22") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_23() As String
            Get
                Return CType(Me("bypass1_23"), String)
            End Get
            Set
                Me("bypass1_23") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_24() As String
            Get
                Return CType(Me("bypass1_24"), String)
            End Get
            Set
                Me("bypass1_24") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_25() As String
            Get
                Return CType(Me("bypass1_25"), String)
            End Get
            Set
                Me("bypass1_25") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_26() As String
            Get
                Return CType(Me("bypass1_26"), String)
            End Get
            Set
                Me("bypass1_26") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_27() As String
            Get
                Return CType(Me("bypass1_27"), String)
            End Get
            Set
                Me("bypass1_27") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_28() As String
            Get
                Return CType(Me("bypass1_28"), String)
            End Get
            Set
                Me("bypass1_28") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_29() As String
            Get
                Return CType(Me("bypass1_29"), String)
            End Get
            Set
                Me("bypass1_29") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass1_30() As String
            Get
                Return CType(Me("bypass1_30"), String)
            End Get
            Set
                Me("bypass1_30") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_00() As String
            Get
                Return CType(Me("bypass2_00"), String)
            End Get
            Set
                Me("bypass2_00") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_01() As String
            Get
                Return CType(Me("bypass2_01"), String)
            End Get
            Set
                Me("bypass2_01") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_02() As String
            Get
                Return CType(Me("bypass2_02"), String)
            End Get
            Set
                Me("bypass2_02") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_03() As String
            Get
                Return CType(Me("bypass2_03"), String)
            End Get
            Set
                Me("bypass2_03") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_04() As String
            Get
                Return CType(Me("bypass2_04"), String)
            End Get
            Set
                Me("bypass2_04") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_05() As String
            Get
                Return CType(Me("bypass2_05"), String)
            End Get
            Set
                Me("bypass2_05") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_06() As String
            Get
                Return CType(Me("bypass2_06"), String)
            End Get
            Set
                Me("bypass2_06") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_07() As String
            Get
                Return CType(Me("bypass2_07"), String)
            End Get
            Set
                Me("bypass2_07") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_08() As String
            Get
                Return CType(Me("bypass2_08"), String)
            End Get
            Set
                Me("bypass2_08") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_09() As String
            Get
                Return CType(Me("bypass2_09"), String)
            End Get
            Set
                Me("bypass2_09") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_10() As String
            Get
                Return CType(Me("bypass2_10"), String)
            End Get
            Set
                Me("bypass2_10") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_11() As String
            Get
                Return CType(Me("bypass2_11"), String)
            End Get
            Set
                Me("bypass2_11") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_12() As String
            Get
                Return CType(Me("bypass2_12"), String)
            End Get
            Set
                Me("bypass2_12") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_13() As String
            Get
                Return CType(Me("bypass2_13"), String)
            End Get
            Set
                Me("bypass2_13") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_14() As String
            Get
                Return CType(Me("bypass2_14"), String)
            End Get
            Set
                Me("bypass2_14") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_15() As String
            Get
                Return CType(Me("bypass2_15"), String)
            End Get
            Set
                Me("bypass2_15") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_16() As String
            Get
                Return CType(Me("bypass2_16"), String)
            End Get
            Set
                Me("bypass2_16") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_17() As String
            Get
                Return CType(Me("bypass2_17"), String)
            End Get
            Set
                Me("bypass2_17") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_18() As String
            Get
                Return CType(Me("bypass2_18"), String)
            End Get
            Set
                Me("bypass2_18") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_19() As String
            Get
                Return CType(Me("bypass2_19"), String)
            End Get
            Set
                Me("bypass2_19") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_20() As String
            Get
                Return CType(Me("bypass2_20"), String)
            End Get
            Set
                Me("bypass2_20") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_21() As String
            Get
                Return CType(Me("bypass2_21"), String)
            End Get
            Set
                Me("bypass2_21") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_22() As String
            Get
                Return CType(Me("bypass2_22"), String)
            End Get
            Set
                Me("bypass2_22") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_23() As String
            Get
                Return CType(Me("bypass2_23"), String)
            End Get
            Set
                Me("bypass2_23") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_24() As String
            Get
                Return CType(Me("bypass2_24"), String)
            End Get
            Set
                Me("bypass2_24") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_25() As String
            Get
                Return CType(Me("bypass2_25"), String)
            End Get
            Set
                Me("bypass2_25") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_26() As String
            Get
                Return CType(Me("bypass2_26"), String)
            End Get
            Set
                Me("bypass2_26") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_27() As String
            Get
                Return CType(Me("bypass2_27"), String)
            End Get
            Set
                Me("bypass2_27") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_28() As String
            Get
                Return CType(Me("bypass2_28"), String)
            End Get
            Set
                Me("bypass2_28") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_29() As String
            Get
                Return CType(Me("bypass2_29"), String)
            End Get
            Set
                Me("bypass2_29") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property bypass2_30() As String
            Get
                Return CType(Me("bypass2_30"), String)
            End Get
            Set
                Me("bypass2_30") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property semi_flow1() As String
            Get
                Return CType(Me("semi_flow1"), String)
            End Get
            Set
                Me("semi_flow1") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property semi_flow2() As String
            Get
                Return CType(Me("semi_flow2"), String)
            End Get
            Set
                Me("semi_flow2") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property semi_flow3() As String
            Get
                Return CType(Me("semi_flow3"), String)
            End Get
            Set
                Me("semi_flow3") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1000")>
        Public Property semi_delay() As String
            Get
                Return CType(Me("semi_delay"), String)
            End Get
            Set
                Me("semi_delay") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property auto_flow1() As String
            Get
                Return CType(Me("auto_flow1"), String)
            End Get
            Set
                Me("auto_flow1") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property auto_flow2() As String
            Get
                Return CType(Me("auto_flow2"), String)
            End Get
            Set
                Me("auto_flow2") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property auto_flow3() As String
            Get
                Return CType(Me("auto_flow3"), String)
            End Get
            Set
                Me("auto_flow3") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1000")>
        Public Property auto_delay() As String
            Get
                Return CType(Me("auto_delay"), String)
            End Get
            Set
                Me("auto_delay") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("record")>
        Public Property record_file_name() As String
            Get
                Return CType(Me("record_file_name"), String)
            End Get
            Set
                Me("record_file_name") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("5")>
        Public Property record_time() As String
            Get
                Return CType(Me("record_time"), String)
            End Get
            Set
                Me("record_time") = Value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ZENDAREL.My.MySettings
            Get
                Return Global.ZENDAREL.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace
