Imports System.Windows.Forms.DataVisualization.Charting

Namespace Global.CDat

    ''' <summary>
    ''' Shared helpers of the forms: temperatures in the unit in force, times, roaster command
    ''' numbers, rule lists and chart smoothing. Every member is Shared, so the forms reach them
    ''' through their Func instance and, where a file imports CDat.CFunctions, unqualified.
    ''' Temperatures are kept in Celsius and converted only for display and input.
    ''' </summary>
    Public Class CFunctions

        ''' <summary>The unit in force, as frmMain.tempUnit (see CDat.Temp).</summary>
        Public Shared TempUnit As Integer = Temp.Celsius

        ''' <summary>One heating rule: while the bean temperature is in [FromTemp, ToTemp), the
        ''' roaster gets Gas, Fan and DrumSpeed, from the Instances-th entry into the range on.</summary>
        Public Class Rule
            Public isEnabled As Integer
            Public FromTemp As Integer
            Public ToTemp As Integer
            Public Gas As Integer
            Public Fan As Integer
            Public DrumSpeed As Integer
            Public Instances As Integer
        End Class

        ''' <summary>A turning point: Temp in Celsius, Time in seconds.</summary>
        Public Class TPointer
            Public Temp As Double
            Public Time As Double
        End Class

#Region "Temperature"
        ''' <summary>The unit text, always two characters: the rule lists cut it off again.</summary>
        Private Shared Function UnitText(ByVal Unit As Integer) As String
            Select Case Unit
                Case Temp.farenheit : Return "°F"
                Case Temp.reaumo : Return "°K"
                Case Else : Return "°C"
            End Select
        End Function

        Private Shared Function FromCelsius(ByVal Value As Double, ByVal Unit As Integer) As Double
            Select Case Unit
                Case Temp.farenheit : Return Value * 9 / 5 + 32
                Case Temp.reaumo : Return Value + 273
                Case Else : Return Value
            End Select
        End Function

        Private Shared Function ToCelsius(ByVal Value As Double, ByVal Unit As Integer) As Double
            Select Case Unit
                Case Temp.farenheit : Return (Value - 32) * 5 / 9
                Case Temp.reaumo : Return Value - 273
                Case Else : Return Value
            End Select
        End Function

        ''' <summary>
        ''' A Celsius value in the unit in force, rounded to Decimals. ShowUnit appends the unit
        ''' text (the result is then text); UnitOnly gives the unit text alone; Input turns a value
        ''' typed in the unit in force back into Celsius.
        ''' </summary>
        Public Shared Function Deg(ByVal Value As Double, Optional ByVal ShowUnit As Boolean = False, Optional ByVal UnitOnly As Boolean = False, Optional ByVal Decimals As Integer = 0, Optional ByVal Input As Boolean = False) As Object
            If UnitOnly Then Return UnitText(TempUnit)
            Dim Result As Double
            If Input Then
                Result = Math.Round(ToCelsius(Value, TempUnit), Decimals)
            Else
                Result = Math.Round(FromCelsius(Value, TempUnit), Decimals)
            End If
            If ShowUnit Then Return Result.ToString & UnitText(TempUnit)
            Return Result
        End Function

        Public Shared Function fahrenheitToCelcius(ByVal Value As Double, ByVal Decimals As Integer) As Double
            Return Math.Round(ToCelsius(Value, Temp.farenheit), Decimals)
        End Function
#End Region

#Region "Time and numbers"
        ''' <summary>Seconds as "mm:ss", e.g. 65 gives "01:05".</summary>
        Public Shared Function ConvertToTime(ByVal Seconds As Double) As String
            Dim s As Integer = CInt(Math.Floor(Seconds))
            Return (s \ 60).ToString("00") & ":" & (s Mod 60).ToString("00")
        End Function

        ''' <summary>"h:mm:ss", "mm:ss" or "ss" text as seconds.</summary>
        Public Shared Function TimeToInt(ByVal Time As String) As Integer
            Dim Total As Integer = 0
            For Each Part As String In Split(Time, ":")
                Total = Total * 60 + CInt(Val(Part))
            Next
            Return Total
        End Function

        ''' <summary>The four-digit number the roaster commands carry, e.g. 7 gives "0007".</summary>
        Public Shared Function PadInteger(ByVal intVal As Integer) As String
            Return intVal.ToString.PadLeft(4, "0"c)
        End Function

        ''' <summary>The number in a received field, with anything else (line ends, letters)
        ''' dropped. A field without a number gives 0.</summary>
        Public Shared Function CleanInt(ByVal Text As String) As Integer
            Dim Kept As New System.Text.StringBuilder
            For Each c As Char In If(Text, "")
                If Char.IsDigit(c) Or c = "-"c Or c = "."c Then Kept.Append(c)
            Next
            Return CInt(Val(Kept.ToString))
        End Function

        ''' <summary>Profile slot 1 is "A", 2 is "B" and so on.</summary>
        Public Shared Function IntToLetter(ByVal Slot As Integer) As String
            Return ChrW(AscW("A"c) + Slot - 1)
        End Function

        Public Shared Function LetterToInt(ByVal Letter As String) As Integer
            Return AscW(UCase(Letter)(0)) - AscW("A"c) + 1
        End Function

        ''' <summary>The value met most often; the first one found wins a tie. 0 for no values.</summary>
        Public Shared Function CalcMode(ByVal Values As List(Of Double)) As Double
            Dim Best As Double = 0, BestCount As Integer = 0
            Dim Counts As New Dictionary(Of Double, Integer)
            For Each v As Double In Values
                Dim n As Integer = 0
                Counts.TryGetValue(v, n)
                Counts(v) = n + 1
                If n + 1 > BestCount Then
                    Best = v
                    BestCount = n + 1
                End If
            Next
            Return Best
        End Function
#End Region

#Region "Rules"
        ''' <summary>
        ''' Rules as stored in profiles and settings: one rule a piece, pieces ended by ";", fields
        ''' isEnabled,FromTemp,ToTemp,Gas,Fan,DrumSpeed,Instances with Celsius temperatures.
        ''' </summary>
        Public Shared Function RulesToString(ByVal Rules As List(Of Rule)) As String
            Dim s As New System.Text.StringBuilder
            ' A profile saved before any rules were loaded has none.
            If Rules Is Nothing Then Return ""
            For Each r As Rule In Rules
                s.Append(Join(New String() {CStr(r.isEnabled), CStr(r.FromTemp), CStr(r.ToTemp), CStr(r.Gas), CStr(r.Fan), CStr(r.DrumSpeed), CStr(r.Instances)}, ",") & ";")
            Next
            Return s.ToString
        End Function

        ''' <summary>The rules RulesToString wrote; pieces without seven fields are passed over.</summary>
        Public Shared Function StringToRules(ByVal Text As String) As List(Of Rule)
            Dim Rules As New List(Of Rule)
            For Each Piece As String In Split(If(Text, ""), ";")
                Dim f As String() = Split(Piece, ",")
                If f.Length = 7 Then
                    Rules.Add(New Rule With {.isEnabled = CInt(f(0)), .FromTemp = CInt(f(1)), .ToTemp = CInt(f(2)),
                                             .Gas = CInt(f(3)), .Fan = CInt(f(4)), .DrumSpeed = CInt(f(5)), .Instances = CInt(f(6))})
                End If
            Next
            Return Rules
        End Function

        ''' <summary>
        ''' The rows of a lstRules list view: 0 a check mark when enabled, 1 from and 2 to in the
        ''' given unit with its two-character unit text, 3 gas, 4 fan and 5 drum speed with "%",
        ''' 6 instances.
        ''' </summary>
        Public Shared Function RulesToListviewItems(ByVal Rules As List(Of Rule), ByVal Unit As Integer) As List(Of ListViewItem)
            Dim Items As New List(Of ListViewItem)
            For Each r As Rule In Rules
                Dim Item As New ListViewItem(If(r.isEnabled = 1, "✔", ""))
                Item.SubItems.Add(CStr(CInt(FromCelsius(r.FromTemp, Unit))) & UnitText(Unit))
                Item.SubItems.Add(CStr(CInt(FromCelsius(r.ToTemp, Unit))) & UnitText(Unit))
                Item.SubItems.Add(r.Gas & "%")
                Item.SubItems.Add(r.Fan & "%")
                Item.SubItems.Add(r.DrumSpeed & "%")
                Item.SubItems.Add(CStr(r.Instances))
                Items.Add(Item)
            Next
            Return Items
        End Function

        ''' <summary>The rules a lstRules list view shows (see RulesToListviewItems); any text in
        ''' column 0 marks a rule enabled.</summary>
        Public Shared Function ListviewToRules(ByVal List As ListView, ByVal Unit As Integer) As List(Of Rule)
            Dim Rules As New List(Of Rule)
            For Each Item As ListViewItem In List.Items
                Dim c = Item.SubItems
                Rules.Add(New Rule With {.isEnabled = If(Item.Text <> "", 1, 0),
                                         .FromTemp = CInt(ToCelsius(CDbl(c(1).Text.Substring(0, c(1).Text.Length - 2)), Unit)),
                                         .ToTemp = CInt(ToCelsius(CDbl(c(2).Text.Substring(0, c(2).Text.Length - 2)), Unit)),
                                         .Gas = CInt(c(3).Text.TrimEnd("%"c)), .Fan = CInt(c(4).Text.TrimEnd("%"c)),
                                         .DrumSpeed = CInt(c(5).Text.TrimEnd("%"c)), .Instances = CInt(c(6).Text)})
            Next
            Return Rules
        End Function
#End Region

#Region "Graphs"
        ''' <summary>Each value replaced by the mean of the values up to Reach places either side.</summary>
        Private Shared Function Smooth(ByVal Values As List(Of Double), ByVal Reach As Integer) As List(Of Double)
            Dim Result As New List(Of Double)
            For i As Integer = 0 To Values.Count - 1
                Dim First As Integer = Math.Max(0, i - Reach), Last As Integer = Math.Min(Values.Count - 1, i + Reach)
                Dim Sum As Double = 0
                For j As Integer = First To Last
                    Sum += Values(j)
                Next
                Result.Add(Sum / (Last - First + 1))
            Next
            Return Result
        End Function

        Private Shared Sub SmoothSeries(ByVal S As Series, ByVal Sensitivity As Integer)
            Dim Values As New List(Of Double)
            For Each p As DataPoint In S.Points
                Values.Add(p.YValues(0))
            Next
            Values = Smooth(Values, Sensitivity)
            For i As Integer = 0 To Values.Count - 1
                S.Points(i).YValues(0) = Values(i)
            Next
        End Sub

        ''' <summary>Smooths the named series of Chart, or every series when SeriesName is "",
        ''' over Sensitivity points either side.</summary>
        Public Shared Sub SmoothGraph(ByVal Chart As Chart, ByVal Sensitivity As Integer, ByVal SeriesName As String)
            For Each S As Series In Chart.Series
                If SeriesName = "" OrElse String.Equals(S.Name, SeriesName, StringComparison.OrdinalIgnoreCase) Then SmoothSeries(S, Sensitivity)
            Next
            Chart.Invalidate()
        End Sub

        ''' <summary>Replots SeriesName from column Column of YTable against column 0 of XTable
        ''' (row for row), smoothed.</summary>
        Public Shared Sub SmoothGraphSeriesFromDT(ByVal Chart As Chart, ByVal SeriesName As String, ByVal YTable As DataTable, ByVal XTable As DataTable, ByVal Column As Integer, ByVal Sensitivity As Integer)
            Dim Values As New List(Of Double)
            For Each Row As DataRow In YTable.Rows
                Values.Add(CDbl(Row(Column)))
            Next
            Values = Smooth(Values, Sensitivity)
            Chart.Series(SeriesName).Points.Clear()
            For i As Integer = 0 To Math.Min(Values.Count, XTable.Rows.Count) - 1
                Chart.Series(SeriesName).Points.AddXY(CDbl(XTable.Rows(i)(0)), Values(i))
            Next
        End Sub

        ''' <summary>A copy of a DBDT table with its four RoR columns (8 to 11), or with UseDelta
        ''' its four delta columns (12 to 15), smoothed.</summary>
        Public Shared Function SmoothDTAsDT(ByVal Table As DataTable, ByVal Sensitivity As Integer, ByVal UseDelta As Boolean) As DataTable
            Dim Result As DataTable = Table.Copy()
            Dim First As Integer = If(UseDelta, 12, 8)
            For Col As Integer = First To Math.Min(First + 3, Result.Columns.Count - 1)
                Dim Values As New List(Of Double)
                For Each Row As DataRow In Result.Rows
                    Values.Add(CDbl(Val(Row(Col).ToString)))
                Next
                Values = Smooth(Values, Sensitivity)
                For i As Integer = 0 To Values.Count - 1
                    Result.Rows(i)(Col) = Values(i)
                Next
            Next
            Return Result
        End Function

        ''' <summary>Plots into SeriesName the trend of SourceName: the mean of the last Period
        ''' points at each point.</summary>
        Public Shared Sub TrendGraphFromGraph(ByVal Chart As Chart, ByVal SourceName As String, ByVal SeriesName As String, ByVal Period As Integer)
            Dim Source As Series = Chart.Series(SourceName)
            Chart.Series(SeriesName).Points.Clear()
            For i As Integer = 0 To Source.Points.Count - 1
                Dim First As Integer = Math.Max(0, i - Period + 1), Sum As Double = 0
                For j As Integer = First To i
                    Sum += Source.Points(j).YValues(0)
                Next
                Chart.Series(SeriesName).Points.AddXY(Source.Points(i).XValue, Sum / (i - First + 1))
            Next
        End Sub

        ''' <summary>
        ''' Plots into Series (name or index) the trend of column YColumn of table YTable against
        ''' column XColumn of table XTable (tables by name or index), from row StartRow: the values
        ''' are smoothed by Sensitivity, then each point is the mean of the last Period values.
        ''' ClearFirst empties the series first. The callers pick the RoR or delta column for
        ''' UseDelta themselves. A named series the chart does not hold yet is added.
        ''' </summary>
        Public Shared Sub TrendGraphFromDataSet(ByVal Data As DataSet, ByVal Chart As Chart, ByVal XTable As Object, ByVal YTable As Object, ByVal XColumn As Integer, ByVal YColumn As Integer, ByVal Series As Object, ByVal Period As Integer, ByVal ClearFirst As Boolean, ByVal Sensitivity As Integer, ByVal UseDelta As Boolean, ByVal StartRow As Integer)
            Dim XT As DataTable = Data.Tables(XTable), YT As DataTable = Data.Tables(YTable)
            If TypeOf Series Is String AndAlso Chart.Series.IndexOf(CStr(Series)) < 0 Then Chart.Series.Add(CStr(Series))
            Dim Target As Series = Chart.Series(Series)
            If ClearFirst Then Target.Points.Clear()
            Dim Values As New List(Of Double)
            For i As Integer = StartRow To Math.Min(XT.Rows.Count, YT.Rows.Count) - 1
                Values.Add(CDbl(Val(YT.Rows(i)(YColumn).ToString)))
            Next
            Values = Smooth(Values, Sensitivity)
            For i As Integer = 0 To Values.Count - 1
                Dim First As Integer = Math.Max(0, i - Period + 1), Sum As Double = 0
                For j As Integer = First To i
                    Sum += Values(j)
                Next
                Target.Points.AddXY(CDbl(Val(XT.Rows(StartRow + i)(XColumn).ToString)), Sum / (i - First + 1))
            Next
        End Sub

        ''' <summary>
        ''' The turning point: the lowest point of the bean curve (BeanTemp2, or with CompareVals
        ''' BeanTempHistorical), the earliest one when several share it. It is marked on the
        ''' TurningPoint (or TurningPointHistorical) series of both charts where they have one.
        ''' X values are minutes and Y values are in the unit in force. IsRoasting is not read.
        ''' </summary>
        Public Shared Function FindTurnPoint(ByVal Graph As Chart, ByVal GraphP As Chart, ByVal CompareVals As Boolean, ByVal IsRoasting As Boolean) As TPointer
            Dim TP As New TPointer
            Dim BeanSer As String = If(CompareVals, "BeanTempHistorical", "BeanTemp2")
            ' frmProfiles' charts hold the profile in series 381 and the comparison in 383.
            If Graph.Series.IndexOf(Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(383)) >= 0 Then BeanSer = If(CompareVals, Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(383), Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381))
            Dim MarkSer As String = If(CompareVals, "TurningPointHistorical", "TurningPoint")
            If Graph.Series.IndexOf(BeanSer) < 0 OrElse Graph.Series(BeanSer).Points.Count = 0 Then Return TP
            Dim Low As DataPoint = Graph.Series(BeanSer).Points(0)
            For Each p As DataPoint In Graph.Series(BeanSer).Points
                If p.YValues(0) < Low.YValues(0) Then Low = p
            Next
            TP.Temp = ToCelsius(Low.YValues(0), TempUnit)
            TP.Time = Low.XValue * 60
            For Each C As Chart In New Chart() {Graph, GraphP}
                If C.Series.IndexOf(MarkSer) >= 0 Then
                    C.Series(MarkSer).Points.Clear()
                    C.Series(MarkSer).Points.AddXY(Low.XValue, Low.YValues(0))
                End If
            Next
            Return TP
        End Function

        ''' <summary>
        ''' The notes of a chart (series Notes, or CompareNotes) as frmProfiles.loadNotesFromString
        ''' reads them: one "minutes,,text" line each between vbCrLf, "~" standing for a comma.
        ''' </summary>
        Public Shared Function NotestoString(ByVal Graph As Chart, ByVal CompareNotes As Boolean) As String
            Dim Name As String = If(CompareNotes, Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080), Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192))
            Dim s As String = vbCrLf
            If Graph.Series.IndexOf(Name) < 0 Then Return s
            For Each p As DataPoint In Graph.Series(Name).Points
                s &= CStr(p.XValue) & ",," & Replace(p.ToolTip, ",", "~") & vbCrLf
            Next
            Return s
        End Function

        ''' <summary>Writes the Gas and Fan curves of GraphP back into the profile rows (table 1,
        ''' gas in column 4, fan in column 5), point i to row i.</summary>
        Public Shared Function UpdateGasFan(ByVal GraphP As Chart, ByVal ProfData As DataSet) As DataSet
            Dim Rows As DataRowCollection = ProfData.Tables(1).Rows
            For i As Integer = 0 To Math.Min(Rows.Count, GraphP.Series(Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points.Count) - 1
                Rows(i)(4) = GraphP.Series(Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points(i).YValues(0)
            Next
            For i As Integer = 0 To Math.Min(Rows.Count, GraphP.Series(Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points.Count) - 1
                Rows(i)(5) = GraphP.Series(Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points(i).YValues(0)
            Next
            Return ProfData
        End Function
#End Region

    End Class

End Namespace
