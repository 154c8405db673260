' Marks roast events and shows or hides curves on the roast window's charts. The two crack buttons
' record press and release markers through AddtoGraphData, and the checkboxes either rebuild chart
' series from recorded data or clear them. Each checkbox reads times from GraphData table 0 and
' values from the same row of table 1. It draws the ProfCompare comparison profile alongside,
' converting temperatures through Func.Deg when tempUnit is not 0. Serial connection changes and
' closing the form both end in the same ConnectPort call, and first crack must be released before
' second crack becomes available.
Option Strict Off
Imports System
Imports System.IO.Ports
Imports CDat.CFunctions
Imports System.Drawing.Image
Imports System.Drawing.Rectangle
Imports ZylSoft.Serial
Imports System.Windows.Forms
Imports System.Data

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Comparison profile rows: column 0 is time, and each curve sits one column to the right of
    ''' its live counterpart in GraphData table 1. Every checkbox handler reads it, so it needs rows
    ''' before a box is checked.
    ''' </summary>
    Public ProfCompare As DataTable
    ''' <summary>
    ''' Only read in this file, to build the first-crack label when the button is pressed.
    ''' </summary>
    Public BeanTempval As Integer
    ''' <summary>
    ''' Blanked together with NoteStr in ClearReadings.
    ''' </summary>
    Public NoteStr1 As String

    Private Sub frmMain_FormClosed(ByVal e As [Object], ByVal o As System.EventArgs) Handles Me.FormClosed
        ' Uses the same ConnectPort arguments as the serial connection-change handler, so closing
        ' the window and losing the connection end the same way.
        ConnectPort(False, "", "", False, False)
    End Sub

    Private Sub cmd1stCrack_Click(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmd1stCrack.Click

        ' The button caption doubles as the toggle state: the caption the start gives it (40138)
        ' is the unpressed one, here and below. Un-pressing disables this button and only then enables
        ' 2nd crack, so the second crack can never be marked before the first is released.
        If cmd1stCrack.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40138) Then
            lblDevTimeCrack1.Text = "Dev Time"
            lblDevTimeCrack1.Visible = True
            CrackCount1 = 0
            CrackCountRoast1 = 0
            ' The label gets the bean temperature and the time from ConvertToTime(Itr) only when
            ' proSweet is True; otherwise it keeps whatever text it had.
            If proSweet = True Then
                lbl1stCrack.Text = Func.Deg(BeanTempval, True, False, 2, False) & " @ " & Func.ConvertToTime(Itr)
            End If
            cmd1stCrack.Text = "Un-Press!"
            ' The seventh argument is the event marker: 1 here for the first-crack press, 2 on its
            ' release, and 3 and 4 for second crack. The six leading zeros and the trailing -10000
            ' values are the same in all four calls.
            AddtoGraphData(0, 0, 0, 0, 0, 0, 1, -10000, -10000, -10000, -10000, -10000, -10000, -10000, -10000, -10000)
        Else
            cmd1stCrack.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40138)
            AddtoGraphData(0, 0, 0, 0, 0, 0, 2, -10000, -10000, -10000, -10000, -10000, -10000, -10000, -10000, -10000)
            ' Nothing in this file enables first crack again, so it can be marked only once.
            cmd1stCrack.Enabled = False
            cmd2ndCrack.Enabled = True
        End If


    End Sub

    Private Sub cmd2ndCrack_Click(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmd2ndCrack.Click

        ' Same caption-as-state toggle as first crack, compared against the caption returned for
        ' 40090.
        If cmd2ndCrack.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40090) Then
            lblDevTimeCrack2.Text = "Dev Time"
            lblDevTimeCrack2.Visible = True
            CrackCount2 = 0
            CrackCountRoast2 = 0
            ' SecondCrackPressed is True only between the 2nd-crack press and its release.
            SecondCrackPressed = True
            cmd2ndCrack.Text = "Un-Press!"
            AddtoGraphData(0, 0, 0, 0, 0, 0, 3, -10000, -10000, -10000, -10000, -10000, -10000, -10000, -10000, -10000)
        Else
            SecondCrackPressed = False
            cmd2ndCrack.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40090)
            AddtoGraphData(0, 0, 0, 0, 0, 0, 4, -10000, -10000, -10000, -10000, -10000, -10000, -10000, -10000, -10000)
            ' Once released, neither crack button is enabled again by this file, so each crack is
            ' pressed and released once, in order.
            cmd2ndCrack.Enabled = False
        End If
    End Sub

#Region "New Code?"

    ''' <summary>
    ''' The event arguments are not checked, so any change of connection state ends in the same
    ''' ConnectPort call that runs on close.
    ''' </summary>
    Private Sub SerialPort_ConnectionChanged(ByVal e As Object, ByVal o As ZylSoft.Serial.ConnectionEventArgs) Handles SerialPort1.ConnectionChanged

        'Cross thread. Use Delegate.
        If Me.InvokeRequired Then Me.Invoke(New ConnectionChangedCallback(AddressOf SerialPort_ConnectionChanged), e, o) : Exit Sub
        ' Invoke re-enters this handler on the UI thread, where InvokeRequired is False, so
        ' ConnectPort runs once and on the form's own thread.
        ConnectPort(False, "", "", False, False)

    End Sub

    ''' <summary>
    ''' Resets readouts, sliders and note text ready for the next roast. It has no error handler, so
    ''' the four Points.Item(0) lines below throw if any of those series has no points.
    ''' </summary>
    Private Sub ClearReadings()
        '    'Can be used to clear anything extra showing 
        lblBeanTemp.Text = ""
        lblBeanMin.Text = ""
        lblDrumTemp.Text = ""
        lblDrumMin.Text = ""
        lblExhaustTemp.Text = ""
        lblExhtMin.Text = ""
        lblFlueMin.Text = ""
        lblFlueTemp.Text = ""

        ' frmBigView mirrors the same labels, so both views are blanked together.
        frmBigView.lblBeanTemp.Text = ""
        frmBigView.lblDrumTemp.Text = ""
        frmBigView.lblExhaustTemp.Text = ""
        frmBigView.lblFlueTemp.Text = ""

        frmBigView.lblBeanMin.Text = ""
        frmBigView.lblDrumMin.Text = ""
        frmBigView.lblExhtMin.Text = ""
        frmBigView.lblFlueMin.Text = ""

        'Clear everything out for the next time use

        lblAmbientlbl.Text = "Room Temp"
        lblHumiditylbl.Text = "Humidity"

        ' Slider defaults for a new roast: gas 0 and fan 30.
        tbGas.Value = 0
        tbFan.Value = 30
        lblTurnP.Text = ""

        lbl1stCrack.Text = ""
        NoteStr = ""
        NoteStr1 = ""


        ' Only the X value of each series' first point is reset; the other points are left in
        ' place.
        Graph.Series("BeanPoints").Points.Item(0).XValue = 0
        Graph.Series("BeanFilter").Points.Item(0).XValue = 0

        GraphP.Series("BeanPoints").Points.Item(0).XValue = 0
        GraphP.Series("BeanFilter").Points.Item(0).XValue = 0


    End Sub

#End Region

#Region "Checking Boxes"
    Private Sub opBean_CheckedChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles opBean.CheckedChanged
        ' With On Error Resume Next, a row whose text CDbl cannot convert just skips that AddXY
        ' and the loop goes on, so bad rows leave gaps instead of stopping the redraw.
        On Error Resume Next
        If opBean.Checked = True Then

            ' Table 0 (time) and table 1 (values) are paired by the same index cb, so the two
            ' tables must stay row-aligned. Points are appended, not replaced; only the unchecked
            ' branch empties the series.
            For cb = 0 To GraphData.Tables(0).Rows.Count - 1
                Dim TimeCol As String = GraphData.Tables(0).Rows(cb).Item(0).ToString
                Dim TargCol As String = GraphData.Tables(1).Rows(cb).Item(0).ToString
                ' With tempUnit 0 the stored value is plotted as is; any other value passes it
                ' through Func.Deg first. Live bean comes from column 0 of table 1, the profile
                ' bean from column 1 of ProfCompare.
                If tempUnit = 0 Then
                    Graph.Series("BeanPoints").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
                Else
                    Graph.Series("BeanPoints").Points.AddXY(CDbl(TimeCol), Func.Deg(CDbl(TargCol), False, False, 2, False))
                End If

            Next

            For cb = 0 To ProfCompare.Rows.Count - 1
                Dim TimeCol As String = ProfCompare.Rows(cb).Item(0).ToString
                Dim TargCol As String = ProfCompare.Rows(cb).Item(1).ToString
                If tempUnit = 0 Then
                    Graph.Series("CPBean").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
                Else
                    Graph.Series("CPBean").Points.AddXY(CDbl(TimeCol), Func.Deg(CDbl(TargCol), False, False, 2, False))
                End If

            Next

            For cb = 0 To GraphData.Tables(0).Rows.Count - 1
                Dim TimeCol As String = GraphData.Tables(0).Rows(cb).Item(0).ToString
                Dim TargCol As String
                ' Live data uses 12 with useDelta and 8 without, and the profile, one column
                ' further on, 13 and 9. Changing one mapping means checking the other.
                If useDelta = True Then
                    TargCol = GraphData.Tables(1).Rows(cb).Item(12).ToString
                Else
                    TargCol = GraphData.Tables(1).Rows(cb).Item(8).ToString
                End If

                If tempUnit = 0 Then
                    Graph.Series("BeanFilter").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
                Else
                    Graph.Series("BeanFilter").Points.AddXY(CDbl(TimeCol), Func.Deg(CDbl(TargCol), False, False, 2, False))
                End If

            Next
            For cb = 0 To ProfCompare.Rows.Count - 1
                Dim TimeCol As String = ProfCompare.Rows(cb).Item(0).ToString
                Dim TargCol As String

                If useDelta = True Then
                    TargCol = ProfCompare.Rows(cb).Item(13).ToString
                Else
                    TargCol = ProfCompare.Rows(cb).Item(9).ToString
                End If

                If tempUnit = 0 Then
                    Graph.Series("CPBeanFilter").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
                Else
                    Graph.Series("CPBeanFilter").Points.AddXY(CDbl(TimeCol), Func.Deg(CDbl(TargCol), False, False, 2, False))
                End If

            Next

            ' Smoothing runs only after both filter series are fully loaded, using RoRSensitivity;
            ' the raw point series are left unsmoothed.
            Func.SmoothGraph(Graph, RoRSensitivity, "BeanFilter")
            Func.SmoothGraph(Graph, RoRSensitivity, "CPBeanFilter")


        Else
            ' Unchecking clears the live and profile series together, both raw and filtered, so
            ' the next check starts from empty series.
            Graph.Series("BeanPoints").Points.Clear()
            Graph.Series("CPBean").Points.Clear()

            Graph.Series("BeanFilter").Points.Clear()
            Graph.Series("CPBeanFilter").Points.Clear()

        End If


    End Sub

    ''' <summary>
    ''' Same pattern as bean, with drum in live column 1 and profile column 2, and no filter series
    ''' or smoothing.
    ''' </summary>
    Private Sub opDrum_CheckedChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles opDrum.CheckedChanged
        On Error Resume Next


        If opDrum.Checked = True Then
            For cb = 0 To GraphData.Tables(0).Rows.Count - 1
                Dim TimeCol As String = GraphData.Tables(0).Rows(cb).Item(0).ToString
                Dim TargCol As String = GraphData.Tables(1).Rows(cb).Item(1).ToString
                If tempUnit = 0 Then
                    Graph.Series("DrumPoints").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
                Else
                    Graph.Series("DrumPoints").Points.AddXY(CDbl(TimeCol), Func.Deg(CDbl(TargCol), False, False, 2, False))
                End If
            Next

            For cb = 0 To ProfCompare.Rows.Count - 1
                Dim TimeCol As String = ProfCompare.Rows(cb).Item(0).ToString
                Dim TargCol As String = ProfCompare.Rows(cb).Item(2).ToString
                If tempUnit = 0 Then
                    Graph.Series("CPDrum").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
                Else
                    Graph.Series("CPDrum").Points.AddXY(CDbl(TimeCol), Func.Deg(CDbl(TargCol), False, False, 2, False))
                End If
            Next
        Else
            Graph.Series("DrumPoints").Points.Clear()
            Graph.Series("CPDrum").Points.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Exhaust reads live column 2 and profile column 3, with the same tempUnit conversion.
    ''' </summary>
    Private Sub opExht_CheckedChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles opExht.CheckedChanged
        On Error Resume Next


        If opExht.Checked = True Then
            For cb = 0 To GraphData.Tables(0).Rows.Count - 1
                Dim TimeCol As String = GraphData.Tables(0).Rows(cb).Item(0).ToString
                Dim TargCol As String = GraphData.Tables(1).Rows(cb).Item(2).ToString
                If tempUnit = 0 Then
                    Graph.Series("EATPoints").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
                Else
                    Graph.Series("EATPoints").Points.AddXY(CDbl(TimeCol), Func.Deg(CDbl(TargCol), False, False, 2, False))
                End If
            Next
            For cb = 0 To ProfCompare.Rows.Count - 1
                Dim TimeCol As String = ProfCompare.Rows(cb).Item(0).ToString
                Dim TargCol As String = ProfCompare.Rows(cb).Item(3).ToString

                If tempUnit = 0 Then
                    Graph.Series("CPExht").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
                Else
                    Graph.Series("CPExht").Points.AddXY(CDbl(TimeCol), Func.Deg(CDbl(TargCol), False, False, 2, False))
                End If

            Next
        Else
            Graph.Series("EATPoints").Points.Clear()
            Graph.Series("CPExht").Points.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Flue reads live column 3 and profile column 4, with the same tempUnit conversion.
    ''' </summary>
    Private Sub opFlue_CheckedChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles opFlue.CheckedChanged
        On Error Resume Next


        If opFlue.Checked = True Then
            For cb = 0 To GraphData.Tables(0).Rows.Count - 1
                Dim TimeCol As String = GraphData.Tables(0).Rows(cb).Item(0).ToString
                Dim TargCol As String = GraphData.Tables(1).Rows(cb).Item(3).ToString
                If tempUnit = 0 Then
                    Graph.Series("FluePoints").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
                Else
                    Graph.Series("FluePoints").Points.AddXY(CDbl(TimeCol), Func.Deg(CDbl(TargCol), False, False, 2, False))
                End If

            Next
            For cb = 0 To ProfCompare.Rows.Count - 1
                Dim TimeCol As String = ProfCompare.Rows(cb).Item(0).ToString
                Dim TargCol As String = ProfCompare.Rows(cb).Item(4).ToString
                If tempUnit = 0 Then
                    Graph.Series("CPFlue").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
                Else
                    Graph.Series("CPFlue").Points.AddXY(CDbl(TimeCol), Func.Deg(CDbl(TargCol), False, False, 2, False))
                End If

            Next
        Else
            Graph.Series("FluePoints").Points.Clear()
            Graph.Series("CPFlue").Points.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Gas is drawn on GraphP rather than Graph and is plotted without Func.Deg, whatever tempUnit
    ''' is; live column 4, profile column 5.
    ''' </summary>
    Private Sub OpGas_CheckedChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles OpGas.CheckedChanged
        On Error Resume Next
        If OpGas.Checked = True Then
            For cb = 0 To GraphData.Tables(0).Rows.Count - 1
                Dim TimeCol As String = GraphData.Tables(0).Rows(cb).Item(0).ToString
                Dim TargCol As String = GraphData.Tables(1).Rows(cb).Item(4).ToString
                GraphP.Series("GasPoints").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
            Next
            For cb = 0 To ProfCompare.Rows.Count - 1
                Dim TimeCol As String = ProfCompare.Rows(cb).Item(0).ToString
                Dim TargCol As String = ProfCompare.Rows(cb).Item(5).ToString
                GraphP.Series("CPGas").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
            Next

        Else
            GraphP.Series("GasPoints").Points.Clear()
            GraphP.Series("CPGas").Points.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Fan follows gas: GraphP, no unit conversion, live column 5 and profile column 6.
    ''' </summary>
    Private Sub opFan_CheckedChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles opFan.CheckedChanged
        On Error Resume Next
        If opFan.Checked = True Then
            For cb = 0 To GraphData.Tables(0).Rows.Count - 1
                Dim TimeCol As String = GraphData.Tables(0).Rows(cb).Item(0).ToString
                Dim TargCol As String = GraphData.Tables(1).Rows(cb).Item(5).ToString
                GraphP.Series("FanPoints").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
            Next
            For cb = 0 To ProfCompare.Rows.Count - 1
                Dim TimeCol As String = ProfCompare.Rows(cb).Item(0).ToString
                Dim TargCol As String = ProfCompare.Rows(cb).Item(6).ToString
                GraphP.Series("CPFan").Points.AddXY(CDbl(TimeCol), CDbl(TargCol))
            Next
        Else
            GraphP.Series("FanPoints").Points.Clear()
            GraphP.Series("CPFan").Points.Clear()
        End If
    End Sub

#End Region

End Class
