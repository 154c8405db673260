Namespace Global.CDat

    ''' <summary>
    ''' Temperature units as frmMain.tempUnit stores them: 0 Celsius, 1 Fahrenheit, 2 the third
    ''' scale, which the forms limit as Celsius + 273 and label "°K".
    ''' </summary>
    Public Enum Temp
        Celsius = 0
        farenheit = 1
        reaumo = 2
    End Enum

    ''' <summary>
    ''' Names of the profile charts' area (Graph) and series as frmProfiles' and frmGraph's designers
    ''' name them. Each name is the text the chart is indexed with.
    ''' </summary>
    Public Class RoastLog
        Public Const Graph As String = "Default"
        Public Const RoR As String = "Beans"
        Public Const RoRB As String = "Drum"
        Public Const RoR_S As String = "cmpExhtTemp2"
        Public Const RoR_SB As String = "cmpFlueTemp2"
        Public Const RoR_P As String = "cmpProfGas"
        Public Const RoR_P_L As String = "Gas"
        Public Const RoR_Z As String = "cmpProfAir"
        Public Const RoR_Z_L As String = "Air Temp"
        Public Const RoR_ZP As String = "cmpProfFan"
        Public Const RoR_ZP_L As String = "Fan"
        Public Const RoRQ As String = "FlueTemp2"
        Public Const BT As String = "DrumTemp"
        Public Const BT_E As String = "PreGas"
        Public Const BTD As String = "cmpProfGas"
        Public Const BTD_L As String = "Series1"
        Public Const FC_E As String = "cmpBeanTemp"
        Public Const FC_L As String = "cmpProfLines2"
        Public Const SC_E As String = "cmpDrumTemp"
        Public Const BH As String = "cmpProfNotes"
        Public Const AH As String = "cmpProfLines"
        Public Const BP As String = "PreFan"
        Public Const TI As String = "BeanTemp2"
        Public Const AIV As String = "ExhtTemp2"
        Public Const RoastReg As String = "BeanTemp"
        Public Const TI_VAL As String = "BeanTemp"
        Public Const TI_VAL_C As String = "BeanCompare"
        Public Const IntenseControl_VAL As String = "DrumTemp"
        Public Const IntenseControl_VAL_C As String = "DrumCompare"
        Public Const PV_VAL As String = "ExhtTemp"
        Public Const PV_VAL_C As String = "ExhtCompare"
        Public Const SV_VAL As String = "FlueTemp"
        Public Const SV_VAL_C As String = "FlueCompare"
        Public Const RoR_VAL As String = "BeanDelta"
        Public Const RoR_VAL_C As String = "BeanCompareDelta"
        Public Const SpeedP_VAL As String = "ExhtDelta"
        Public Const SpeedP_VAL_C As String = "DeltaCompare"
        Public Const SpeedZP_VAL As String = "DrumDelta"
        Public Const SpeedZP_VAL_C As String = "DeltaCompare"
        Public Const RoRQ_VAL As String = "FlueDelta"
        Public Const RoRQ_VAL_C As String = "DeltaCompare"
    End Class

End Namespace
