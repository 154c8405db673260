Imports System.IO
Imports System.Reflection

Namespace Global.CSet

    ''' <summary>
    ''' The program's settings, kept as Name=Value lines in SettingsFile. Setting SettingsFile reads
    ''' the file; a missing file or a missing line leaves the default. UpdateSettings writes every
    ''' value back.
    ''' </summary>
    Public Class CSettings

        ''' <summary>
        ''' The ten temperature stages. The settings form names them One to Ten and the temperature
        ''' form Heating1 to Heating10; both name the same stage.
        ''' </summary>
        Public Enum RoastUnits
            One = 1
            Two
            Three
            Four
            Five
            Six
            Seven
            Eight
            Nine
            Ten
            Heating1 = 1
            Heating2
            Heating3
            Heating4
            Heating5
            Heating6
            Heating7
            Heating8
            Heating9
            Heating10
        End Enum

        Private _SettingsFile As String = ""

        Public LoadTemp As Integer
        Public RoasterType As Integer
        Public UseGasFanControl As Boolean
        Public GasValue As Integer
        Public FanValue As Integer
        Public DrumSpeedValue As Integer
        Public RoRSensitivity As Integer
        Public GraphMinTime As Integer
        Public GraphY As Integer
        Public GraphRoRYPos As Integer
        Public GraphRoRYNeg As Integer
        Public UseDelta As Integer
        Public TemperatureUnit As Integer
        Public DataPort As String
        Public TempControl As Integer
        Public TempDelay As Integer
        Public SlidersOrNumber As Integer
        Public FirstRun As Integer
        Public CupProperties As String
        Public MaxBeanTemp As Integer
        Public MaxDrumTemp As Integer
        Public MaxExhtTemp As Integer
        Public MaxFlueTemp As Integer
        Public Min1, Min2, Min3, Min4, Min5, Min6, Min7, Min8, Min9, Min10 As Integer
        Public Max1, Max2, Max3, Max4, Max5, Max6, Max7, Max8, Max9, Max10 As Integer
        Public Gas1, Gas2, Gas3, Gas4, Gas5, Gas6, Gas7, Gas8, Gas9, Gas10 As Integer
        Public Fan1, Fan2, Fan3, Fan4, Fan5, Fan6, Fan7, Fan8, Fan9, Fan10 As Integer
        Private Use1, Use2, Use3, Use4, Use5, Use6, Use7, Use8, Use9, Use10 As Boolean
        ' The rule table saved from the rules list view: one row per rule, cells as shown.
        Private Rules As String
        Private RulesUnit As Integer

        Public Sub New()
            Defaults()
        End Sub

        Public Property SettingsFile() As String
            Get
                Return _SettingsFile
            End Get
            Set(ByVal value As String)
                _SettingsFile = value
                Refresh()
            End Set
        End Property

        ''' <summary>The unit the graph form reads: 0 Celsius, 1 Fahrenheit, 2 Kelvin.</summary>
        Public ReadOnly Property TempUnit() As Integer
            Get
                Return TemperatureUnit
            End Get
        End Property

        Private Sub Defaults()
            ' The settings form's own starting values.
            LoadTemp = 180 : RoasterType = 1 : UseGasFanControl = False
            GasValue = 100 : FanValue = 30 : DrumSpeedValue = 30
            RoRSensitivity = 1 : GraphMinTime = 25 : GraphY = 400 : GraphRoRYPos = 20 : GraphRoRYNeg = 20
            UseDelta = 0 : TemperatureUnit = 0 : DataPort = "" : TempControl = 0 : TempDelay = 30
            SlidersOrNumber = 0 : FirstRun = 0 : CupProperties = "2,2,2,2,3,3,3,3,3,5"
            MaxBeanTemp = 150 : MaxDrumTemp = 150 : MaxExhtTemp = 150 : MaxFlueTemp = 150
            For i As Integer = 1 To 10
                TempControls(i, False, 80 + i * 20, 100 + i * 20, 50, 50)
            Next
            Rules = "" : RulesUnit = 0
        End Sub

        ''' <summary>Every value kept in the file: the fields of this class, by name.</summary>
        Private Function Fields() As FieldInfo()
            Return Array.FindAll(GetType(CSettings).GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic), Function(f) f.Name <> "_SettingsFile")
        End Function

        ''' <summary>Reads SettingsFile again. Values the file does not hold keep their defaults.</summary>
        Public Sub Refresh()
            Defaults()
            If _SettingsFile = "" OrElse Not File.Exists(_SettingsFile) Then Exit Sub
            Dim Values As New Dictionary(Of String, String)
            For Each Line As String In File.ReadAllLines(_SettingsFile)
                Dim p As Integer = Line.IndexOf("="c)
                If p > 0 Then Values(Line.Substring(0, p)) = Line.Substring(p + 1)
            Next
            For Each f As FieldInfo In Fields()
                If Values.ContainsKey(f.Name) Then
                    Try
                        f.SetValue(Me, Convert.ChangeType(Values(f.Name), f.FieldType, Globalization.CultureInfo.InvariantCulture))
                    Catch
                    End Try
                End If
            Next
        End Sub

        Public Sub UpdateSettings()
            Dim Lines As New List(Of String)
            For Each f As FieldInfo In Fields()
                Lines.Add(f.Name & "=" & Convert.ToString(f.GetValue(Me), Globalization.CultureInfo.InvariantCulture))
            Next
            File.WriteAllLines(_SettingsFile, Lines.ToArray)
        End Sub

        Public Sub SetAlltoDefault()
            Defaults()
            UpdateSettings()
        End Sub

        Public Sub SetMaxTemps(ByVal Bean As Integer, ByVal Drum As Integer, ByVal Exht As Integer, ByVal Flue As Integer, ByVal Load As Integer)
            MaxBeanTemp = Bean
            MaxDrumTemp = Drum
            MaxExhtTemp = Exht
            MaxFlueTemp = Flue
            LoadTemp = Load
        End Sub

        Public Sub SetGasFanControl(ByVal Use As Boolean, ByVal Gas As Integer, ByVal Fan As Integer, ByVal DrumSpeed As Integer)
            UseGasFanControl = Use
            GasValue = Gas
            FanValue = Fan
            DrumSpeedValue = DrumSpeed
        End Sub

        ''' <summary>Sets one stage: whether it is used, its temperature range and its gas and fan.</summary>
        Public Sub TempControls(ByVal Unit As RoastUnits, ByVal Use As Boolean, ByVal Min As Integer, ByVal Max As Integer, ByVal Gas As Integer, ByVal Fan As Integer)
            Dim n As String = CInt(Unit).ToString
            GetType(CSettings).GetField("Use" & n, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Me, Use)
            GetType(CSettings).GetField("Min" & n).SetValue(Me, Min)
            GetType(CSettings).GetField("Max" & n).SetValue(Me, Max)
            GetType(CSettings).GetField("Gas" & n).SetValue(Me, Gas)
            GetType(CSettings).GetField("Fan" & n).SetValue(Me, Fan)
        End Sub

        ''' <summary>The ten stages as the roast code's rules (used as 1), each at the given drum speed.</summary>
        Public Function TempRules(ByVal DrumSpeed As Integer) As List(Of CDat.CFunctions.Rule)
            Dim Stages As New List(Of CDat.CFunctions.Rule)
            For n As Integer = 1 To 10
                Dim Stage As String = n.ToString
                Dim Value = Function(Name As String) GetType(CSettings).GetField(Name & Stage, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)
                Stages.Add(New CDat.CFunctions.Rule With {.isEnabled = If(CBool(Value("Use")), 1, 0), .FromTemp = CInt(Value("Min")),
                           .ToTemp = CInt(Value("Max")), .Gas = CInt(Value("Gas")), .Fan = CInt(Value("Fan")), .DrumSpeed = DrumSpeed})
            Next
            Return Stages
        End Function

        ''' <summary>
        ''' Keeps the rules shown in the list view, in the unit they are shown in: rows split by
        ''' "|", cells by ";", each cell as its text.
        ''' </summary>
        Public Sub ListviewToRules(ByVal lv As ListView, ByVal Unit As Integer)
            Dim Rows As New List(Of String)
            For Each Item As ListViewItem In lv.Items
                Dim Cells As New List(Of String)
                For Each Cell As ListViewItem.ListViewSubItem In Item.SubItems
                    Cells.Add(Cell.Text)
                Next
                Rows.Add(String.Join(";", Cells.ToArray))
            Next
            Rules = String.Join("|", Rows.ToArray)
            RulesUnit = Unit
        End Sub

    End Class

End Namespace
