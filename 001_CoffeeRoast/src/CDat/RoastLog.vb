Namespace Global.CDat

    ''' <summary>
    ''' Temperature units as frmMain.tempUnit stores them: 0 Celsius, 1 Fahrenheit, 2 the third
    ''' scale, which the forms limit as Celsius + 273 and label "°K".
    ''' </summary>
    Public Enum Temp
        ''' <summary>
        ''' Celsius is both the default of CFunctions.TempUnit and the Case Else of its conversions,
        ''' so any unit value other than 1 or 2 is shown and read as Celsius.
        ''' </summary>
        Celsius = 0
        ''' <summary>
        ''' Shown as C*9/5+32 and read back as (F-32)*5/9, e.g. 200 °C shows as 392°F.
        ''' </summary>
        farenheit = 1
        ''' <summary>
        ''' ListviewToRules subtracts the 273 again, so a rule row showing 473°K is stored as 200.
        ''' </summary>
        reaumo = 2
    End Enum

    ''' <summary>
    ''' Names of the profile charts' area (Graph) and series as frmProfiles' and frmGraph's designers
    ''' name them (the hidden names where the code reads a series by one). Each name is the text
    ''' the chart is indexed with.
    ''' </summary>
    Public Class RoastLog
        ''' <summary>
        ''' Names fetched through the string lookup are Shared ReadOnly rather than Const, because
        ''' their text only exists once that call has run.
        ''' </summary>
        Public Shared ReadOnly Graph As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Public Const RoR As String = "Beans"
        Public Const RoRB As String = "Drum"
        Public Shared ReadOnly RoR_S As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(388)
        Public Shared ReadOnly RoR_SB As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(384)
        Public Shared ReadOnly RoR_P As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(785)
        ''' <summary>
        ''' Same lookup as the series that UpdateGasFan copies into column 4 (gas) of the profile
        ''' rows.
        ''' </summary>
        Public Shared ReadOnly RoR_P_L As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)
        Public Shared ReadOnly RoR_Z As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39756)
        Public Shared ReadOnly RoR_Z_L As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802)
        Public Shared ReadOnly RoR_ZP As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(787)
        ''' <summary>
        ''' Same lookup as the series that UpdateGasFan copies into column 5 (fan) of the profile
        ''' rows.
        ''' </summary>
        Public Shared ReadOnly RoR_ZP_L As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)
        Public Shared ReadOnly RoRQ As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(382)
        Public Shared ReadOnly BT As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(385)
        Public Const BT_E As String = "PreGas"
        Public Const BTD As String = "cmpProfGas"
        Public Const BTD_L As String = "Series1"
        ''' <summary>
        ''' Same lookup that FindTurnPoint tests to recognise frmProfiles' charts and then reads as
        ''' the comparison bean curve.
        ''' </summary>
        Public Shared ReadOnly FC_E As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(383)
        Public Const FC_L As String = "cmpProfLines2"
        Public Shared ReadOnly SC_E As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(387)
        ''' <summary>
        ''' Same lookup that NotestoString uses for the comparison notes series.
        ''' </summary>
        Public Shared ReadOnly BH As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)
        Public Const AH As String = "cmpProfLines"
        Public Const BP As String = "PreFan"
        ''' <summary>
        ''' The bean curve that FindTurnPoint searches for its lowest point when no comparison is
        ''' asked for.
        ''' </summary>
        Public Const TI As String = "BeanTemp2"
        Public Shared ReadOnly AIV As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(386)
        ''' <summary>
        ''' The profile bean curve that FindTurnPoint reads on frmProfiles' charts.
        ''' </summary>
        Public Shared ReadOnly RoastReg As String = Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)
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
        ''' <summary>
        ''' SpeedZP_VAL_C and RoRQ_VAL_C hold the same text, so indexing a chart by any of the three
        ''' reaches one series.
        ''' </summary>
        Public Const SpeedP_VAL_C As String = "DeltaCompare"
        Public Const SpeedZP_VAL As String = "DrumDelta"
        Public Const SpeedZP_VAL_C As String = "DeltaCompare"
        Public Const RoRQ_VAL As String = "FlueDelta"
        Public Const RoRQ_VAL_C As String = "DeltaCompare"
    End Class

End Namespace
