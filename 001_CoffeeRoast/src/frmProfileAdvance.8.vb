' Copies the advanced-profile editor's state back into frmProfiles and then closes the editor.
' When frmMain.proSweet is False, ten numbered slots of slider values and check boxes are written
' into frmProfiles.AdvancedEdit. In that case the min and max values are converted to Celsius when
' TUnit is 1, and the gas and fan curves on this form's GraphP are copied point by point into
' frmProfiles.GraphP and into ProfData. When proSweet is True, the rules list is converted
' instead. Either way frmProfiles.UpdateLocalProfile runs afterwards, frmProfiles is enabled again
' and this form closes, so SavetoProfile is the last call made on this form.
Imports CSTrackBar

Partial Public Class frmProfileAdvance
    Inherits Form


#Region "Graph Sorting"
    ''' <summary>
    ''' TUnit has no declared type, so it arrives as Object and is matched as such in the Select
    ''' Case below; 0 and 1 are the only values whose branch has statements. All results go into
    ''' members of frmProfiles and into ProfData, and nothing is returned.
    ''' </summary>
    Public Sub SavetoProfile(ByVal TUnit)
        ' Raised before any field of AdvancedEdit is touched and never lowered in this method, so
        ' it is still True when UpdateLocalProfile runs at the end.
        frmProfiles.UpdatingAdvancedprofiles = True
        'update frmProfile
        If frmMain.proSweet = False Then
            Select Case TUnit

#Region "F Units"
                ' Case 0 copies each slider value as it stands: slot N of AdvancedEdit takes minN,
                ' maxN, gasN, fanN and instN, with instN going into IgnoreN.
                Case 0
                    ' CInt rounds a fractional value to the nearest whole number with ties going
                    ' to the even one, so a value of 2.5 would be stored as 2 and 3.5 as 4.
                    frmProfiles.AdvancedEdit.Min1 = CInt(min1.Value)
                    frmProfiles.AdvancedEdit.Max1 = CInt(max1.Value)
                    frmProfiles.AdvancedEdit.Gas1 = CInt(gas1.Value)
                    frmProfiles.AdvancedEdit.Fan1 = CInt(fan1.Value)
                    frmProfiles.AdvancedEdit.Ignore1 = CInt(inst1.Value)
                    frmProfiles.AdvancedEdit.Min2 = CInt(min2.Value)
                    frmProfiles.AdvancedEdit.Max2 = CInt(max2.Value)
                    frmProfiles.AdvancedEdit.Gas2 = CInt(gas2.Value)
                    frmProfiles.AdvancedEdit.Fan2 = CInt(fan2.Value)
                    frmProfiles.AdvancedEdit.Ignore2 = CInt(inst2.Value)
                    frmProfiles.AdvancedEdit.Min3 = CInt(min3.Value)
                    frmProfiles.AdvancedEdit.Max3 = CInt(max3.Value)
                    frmProfiles.AdvancedEdit.Gas3 = CInt(gas3.Value)
                    frmProfiles.AdvancedEdit.Fan3 = CInt(fan3.Value)
                    frmProfiles.AdvancedEdit.Ignore3 = CInt(inst3.Value)
                    frmProfiles.AdvancedEdit.Min4 = CInt(min4.Value)
                    frmProfiles.AdvancedEdit.Max4 = CInt(max4.Value)
                    frmProfiles.AdvancedEdit.Gas4 = CInt(gas4.Value)
                    frmProfiles.AdvancedEdit.Fan4 = CInt(fan4.Value)
                    frmProfiles.AdvancedEdit.Ignore4 = CInt(inst4.Value)
                    frmProfiles.AdvancedEdit.Min5 = CInt(min5.Value)
                    frmProfiles.AdvancedEdit.Max5 = CInt(max5.Value)
                    frmProfiles.AdvancedEdit.Gas5 = CInt(gas5.Value)
                    frmProfiles.AdvancedEdit.Fan5 = CInt(fan5.Value)
                    frmProfiles.AdvancedEdit.Ignore5 = CInt(inst5.Value)
                    frmProfiles.AdvancedEdit.Min6 = CInt(min6.Value)
                    frmProfiles.AdvancedEdit.Max6 = CInt(max6.Value)
                    frmProfiles.AdvancedEdit.Gas6 = CInt(gas6.Value)
                    frmProfiles.AdvancedEdit.Fan6 = CInt(fan6.Value)
                    frmProfiles.AdvancedEdit.Ignore6 = CInt(inst6.Value)
                    frmProfiles.AdvancedEdit.Min7 = CInt(min7.Value)
                    frmProfiles.AdvancedEdit.Max7 = CInt(max7.Value)
                    frmProfiles.AdvancedEdit.Gas7 = CInt(gas7.Value)
                    frmProfiles.AdvancedEdit.Fan7 = CInt(fan7.Value)
                    frmProfiles.AdvancedEdit.Ignore7 = CInt(inst7.Value)
                    frmProfiles.AdvancedEdit.Min8 = CInt(min8.Value)
                    frmProfiles.AdvancedEdit.Max8 = CInt(max8.Value)
                    frmProfiles.AdvancedEdit.Gas8 = CInt(gas8.Value)
                    frmProfiles.AdvancedEdit.Fan8 = CInt(fan8.Value)
                    frmProfiles.AdvancedEdit.Ignore8 = CInt(inst8.Value)
                    frmProfiles.AdvancedEdit.Min9 = CInt(min9.Value)
                    frmProfiles.AdvancedEdit.Max9 = CInt(max9.Value)
                    frmProfiles.AdvancedEdit.Gas9 = CInt(gas9.Value)
                    frmProfiles.AdvancedEdit.Fan9 = CInt(fan9.Value)
                    frmProfiles.AdvancedEdit.Ignore9 = CInt(inst9.Value)
                    frmProfiles.AdvancedEdit.Min10 = CInt(min10.Value)
                    frmProfiles.AdvancedEdit.Max10 = CInt(max10.Value)
                    frmProfiles.AdvancedEdit.Gas10 = CInt(gas10.Value)
                    frmProfiles.AdvancedEdit.Fan10 = CInt(fan10.Value)
                    frmProfiles.AdvancedEdit.Ignore10 = CInt(inst10.Value)
#End Region
#Region "C units"
                ' Case 1 differs from case 0 only in the Min and Max fields, which pass through
                ' func.fahrenheitToCelcius before rounding; Gas, Fan and Ignore are copied
                ' unchanged.
                Case 1
                    ' The converted Double is rounded by CInt before it is stored, so a returned
                    ' 204.44 is saved as 204 and the fraction is lost.
                    frmProfiles.AdvancedEdit.Min1 = CInt(func.fahrenheitToCelcius(CDbl(min1.Value), 2)) 'input tool is always F
                    frmProfiles.AdvancedEdit.Max1 = CInt(func.fahrenheitToCelcius(CDbl(max1.Value), 2))
                    frmProfiles.AdvancedEdit.Gas1 = CInt(gas1.Value)
                    frmProfiles.AdvancedEdit.Fan1 = CInt(fan1.Value)
                    frmProfiles.AdvancedEdit.Ignore1 = CInt(inst1.Value)
                    frmProfiles.AdvancedEdit.Min2 = CInt(func.fahrenheitToCelcius(CDbl(min2.Value), 2))
                    frmProfiles.AdvancedEdit.Max2 = CInt(func.fahrenheitToCelcius(CDbl(max2.Value), 2))
                    frmProfiles.AdvancedEdit.Gas2 = CInt(gas2.Value)
                    frmProfiles.AdvancedEdit.Fan2 = CInt(fan2.Value)
                    frmProfiles.AdvancedEdit.Ignore2 = CInt(inst2.Value)
                    frmProfiles.AdvancedEdit.Min3 = CInt(func.fahrenheitToCelcius(CDbl(min3.Value), 2))
                    frmProfiles.AdvancedEdit.Max3 = CInt(func.fahrenheitToCelcius(CDbl(max3.Value), 2))
                    frmProfiles.AdvancedEdit.Gas3 = CInt(gas3.Value)
                    frmProfiles.AdvancedEdit.Fan3 = CInt(fan3.Value)
                    frmProfiles.AdvancedEdit.Ignore3 = CInt(inst3.Value)
                    frmProfiles.AdvancedEdit.Min4 = CInt(func.fahrenheitToCelcius(CDbl(min4.Value), 2))
                    frmProfiles.AdvancedEdit.Max4 = CInt(func.fahrenheitToCelcius(CDbl(max4.Value), 2))
                    frmProfiles.AdvancedEdit.Gas4 = CInt(gas4.Value)
                    frmProfiles.AdvancedEdit.Fan4 = CInt(fan4.Value)
                    frmProfiles.AdvancedEdit.Ignore4 = CInt(inst4.Value)
                    frmProfiles.AdvancedEdit.Min5 = CInt(func.fahrenheitToCelcius(CDbl(min5.Value), 2))
                    frmProfiles.AdvancedEdit.Max5 = CInt(func.fahrenheitToCelcius(CDbl(max5.Value), 2))
                    frmProfiles.AdvancedEdit.Gas5 = CInt(gas5.Value)
                    frmProfiles.AdvancedEdit.Fan5 = CInt(fan5.Value)
                    frmProfiles.AdvancedEdit.Ignore5 = CInt(inst5.Value)
                    frmProfiles.AdvancedEdit.Min6 = CInt(func.fahrenheitToCelcius(CDbl(min6.Value), 2))
                    frmProfiles.AdvancedEdit.Max6 = CInt(func.fahrenheitToCelcius(CDbl(max6.Value), 2))
                    frmProfiles.AdvancedEdit.Gas6 = CInt(gas6.Value)
                    frmProfiles.AdvancedEdit.Fan6 = CInt(fan6.Value)
                    frmProfiles.AdvancedEdit.Ignore6 = CInt(inst6.Value)
                    frmProfiles.AdvancedEdit.Min7 = CInt(func.fahrenheitToCelcius(CDbl(min7.Value), 2))
                    frmProfiles.AdvancedEdit.Max7 = CInt(func.fahrenheitToCelcius(CDbl(max7.Value), 2))
                    frmProfiles.AdvancedEdit.Gas7 = CInt(gas7.Value)
                    frmProfiles.AdvancedEdit.Fan7 = CInt(fan7.Value)
                    frmProfiles.AdvancedEdit.Ignore7 = CInt(inst7.Value)
                    frmProfiles.AdvancedEdit.Min8 = CInt(func.fahrenheitToCelcius(CDbl(min8.Value), 2))
                    frmProfiles.AdvancedEdit.Max8 = CInt(func.fahrenheitToCelcius(CDbl(max8.Value), 2))
                    frmProfiles.AdvancedEdit.Gas8 = CInt(gas8.Value)
                    frmProfiles.AdvancedEdit.Fan8 = CInt(fan8.Value)
                    frmProfiles.AdvancedEdit.Ignore8 = CInt(inst8.Value)
                    frmProfiles.AdvancedEdit.Min9 = CInt(func.fahrenheitToCelcius(CDbl(min9.Value), 2))
                    frmProfiles.AdvancedEdit.Max9 = CInt(func.fahrenheitToCelcius(CDbl(max9.Value), 2))
                    frmProfiles.AdvancedEdit.Gas9 = CInt(gas9.Value)
                    frmProfiles.AdvancedEdit.Fan9 = CInt(fan9.Value)
                    frmProfiles.AdvancedEdit.Ignore9 = CInt(inst9.Value)
                    frmProfiles.AdvancedEdit.Min10 = CInt(func.fahrenheitToCelcius(CDbl(min10.Value), 2))
                    frmProfiles.AdvancedEdit.Max10 = CInt(func.fahrenheitToCelcius(CDbl(max10.Value), 2))
                    frmProfiles.AdvancedEdit.Gas10 = CInt(gas10.Value)
                    frmProfiles.AdvancedEdit.Fan10 = CInt(fan10.Value)
                    frmProfiles.AdvancedEdit.Ignore10 = CInt(inst10.Value)
#End Region
#Region "unknown Unit"
                ' Case 2 has no statements, so for it, and for any TUnit that matches no case,
                ' every Min, Max, Gas, Fan and Ignore field of AdvancedEdit keeps whatever it
                ' already held. The Use flags and graph copies below still run.
                Case 2
#End Region
            End Select

            ' The Use flags are set after the Select Case, whatever TUnit is. Each stores the
            ' Integer 1 for a checked box and 0 otherwise, not a Boolean, and chkN pairs with slot
            ' N.
            If chk1.Checked = True Then
                frmProfiles.AdvancedEdit.Use1 = 1
            Else
                frmProfiles.AdvancedEdit.Use1 = 0
            End If
            If chk2.Checked = True Then
                frmProfiles.AdvancedEdit.Use2 = 1
            Else
                frmProfiles.AdvancedEdit.Use2 = 0
            End If
            If chk3.Checked = True Then
                frmProfiles.AdvancedEdit.Use3 = 1
            Else
                frmProfiles.AdvancedEdit.Use3 = 0
            End If
            If chk4.Checked = True Then
                frmProfiles.AdvancedEdit.Use4 = 1
            Else
                frmProfiles.AdvancedEdit.Use4 = 0
            End If
            If chk5.Checked = True Then
                frmProfiles.AdvancedEdit.Use5 = 1
            Else
                frmProfiles.AdvancedEdit.Use5 = 0
            End If
            If chk6.Checked = True Then
                frmProfiles.AdvancedEdit.Use6 = 1
            Else
                frmProfiles.AdvancedEdit.Use6 = 0
            End If
            If chk7.Checked = True Then
                frmProfiles.AdvancedEdit.Use7 = 1
            Else
                frmProfiles.AdvancedEdit.Use7 = 0
            End If
            If chk8.Checked = True Then
                frmProfiles.AdvancedEdit.Use8 = 1
            Else
                frmProfiles.AdvancedEdit.Use8 = 0
            End If
            If chk9.Checked = True Then
                frmProfiles.AdvancedEdit.Use9 = 1
            Else
                frmProfiles.AdvancedEdit.Use9 = 0
            End If
            If chk10.Checked = True Then
                frmProfiles.AdvancedEdit.Use10 = 1
            Else
                frmProfiles.AdvancedEdit.Use10 = 0
            End If
            'update frmProfile
            'BT am Profil Zeichnen
            frmProfiles.GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points.Clear()
            ' The target series are cleared before refilling so that repeated saves do not stack
            ' points. The drum-speed series (39802) is cleared too but is not refilled here.
            frmProfiles.GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points.Clear()
            frmProfiles.GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802)).Points.Clear()

            ' The count comes from the gas curve only, so the fan curve must have at least as many points
            ' and ProfData's "Table" at least as many rows, or the indexing throws. Point i is
            ' written to row i, so point order must match row order.
            For i As Integer = 0 To GraphP.Series(gasTempCol).Points.Count - 1
                ' Each copied point keeps the source X value as well as its first Y value, so the
                ' curve on frmProfiles lines up on the X axis with this form's gas curve.
                frmProfiles.GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points.AddXY(GraphP.Series(gasTempCol).Points.Item(i).XValue, GraphP.Series(gasTempCol).Points.Item(i).YValues(0))
                ' The fan point is taken by the same index i and not matched by X, so fan point i
                ' is paired with gas point i even if their X values differ.
                frmProfiles.GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points.AddXY(GraphP.Series(fanSpeedCol).Points.Item(i).XValue, GraphP.Series(fanSpeedCol).Points.Item(i).YValues(0))
                ' Column 4 takes the gas curve and column 5 the fan curve. Both are
                ' stored exactly as plotted, with no unit conversion, whatever TUnit is.
                ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows.Item(i)(4) = GraphP.Series(gasTempCol).Points.Item(i).YValues(0)
                ProfData.Tables(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows.Item(i)(5) = GraphP.Series(fanSpeedCol).Points.Item(i).YValues(0)
            Next
        Else
            ' This branch passes frmMain.tempUnit rather than the TUnit argument, so the unit
            ' given by the caller has no effect here; the sliders, check boxes and graphs are not
            ' read at all.
            frmProfiles.ProfRules = frmProfiles.Func.ListviewToRules(lstRules, frmMain.tempUnit)
        End If
        ' Runs for both branches and after every write above, so it sees the finished AdvancedEdit
        ' fields, Use flags, graphs and table rows, or the new ProfRules.
        frmProfiles.UpdateLocalProfile(True, -7, "")
        frmProfiles.Enabled = True
        ' Closing is the last step, so that every read of this form's sliders, check boxes, rule
        ' list and graph finishes before the form goes away.
        Me.Close()
    End Sub
#End Region

End Class
