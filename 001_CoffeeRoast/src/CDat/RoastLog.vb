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
    ''' Names of the roast log chart's area (Graph) and series. Each name is the text the chart
    ''' is indexed with, so a series must carry exactly this name.
    ''' </summary>
    Public Class RoastLog
        Public Const Graph As String = "Graph"
        Public Const RoR As String = "RoR"
        Public Const RoRB As String = "RoRB"
        Public Const RoR_S As String = "RoR_S"
        Public Const RoR_SB As String = "RoR_SB"
        Public Const RoR_P As String = "RoR_P"
        Public Const RoR_P_L As String = "RoR_P_L"
        Public Const RoR_Z As String = "RoR_Z"
        Public Const RoR_Z_L As String = "RoR_Z_L"
        Public Const RoR_ZP As String = "RoR_ZP"
        Public Const RoR_ZP_L As String = "RoR_ZP_L"
        Public Const RoRQ As String = "RoRQ"
        Public Const BT As String = "BT"
        Public Const BT_E As String = "BT_E"
        Public Const BTD As String = "BTD"
        Public Const BTD_L As String = "BTD_L"
        Public Const FC_E As String = "FC_E"
        Public Const FC_L As String = "FC_L"
        Public Const SC_E As String = "SC_E"
        Public Const BH As String = "BH"
        Public Const AH As String = "AH"
        Public Const BP As String = "BP"
        Public Const TI As String = "TI"
        Public Const AIV As String = "AIV"
        Public Const RoastReg As String = "RoastReg"
        Public Const TI_VAL As String = "TI_VAL"
        Public Const TI_VAL_C As String = "TI_VAL_C"
        Public Const IntenseControl_VAL As String = "IntenseControl_VAL"
        Public Const IntenseControl_VAL_C As String = "IntenseControl_VAL_C"
        Public Const PV_VAL As String = "PV_VAL"
        Public Const PV_VAL_C As String = "PV_VAL_C"
        Public Const SV_VAL As String = "SV_VAL"
        Public Const SV_VAL_C As String = "SV_VAL_C"
        Public Const RoR_VAL As String = "RoR_VAL"
        Public Const RoR_VAL_C As String = "RoR_VAL_C"
        Public Const SpeedP_VAL As String = "SpeedP_VAL"
        Public Const SpeedP_VAL_C As String = "SpeedP_VAL_C"
        Public Const SpeedZP_VAL As String = "SpeedZP_VAL"
        Public Const SpeedZP_VAL_C As String = "SpeedZP_VAL_C"
        Public Const RoRQ_VAL As String = "RoRQ_VAL"
        Public Const RoRQ_VAL_C As String = "RoRQ_VAL_C"
    End Class

End Namespace
