' Stand-in for the coffee roaster, a device that is not rebuilt here. It lets CoffeeRoast's serial
' code run: it opens one end of a pseudo-terminal pair (socat) and speaks the protocol that frmMain's
' code defines. Every separator, terminator and tag is taken from CoffeeRoast's own hidden-string
' lookup, so the two sides agree by construction; the plain-text commands that the program also
' sends (VER, Rule, S0, G/F/S/O/P.., PTMA/PLDT/DRPM/PTST.., L.. doors, 27960, *,PRO,.., !3..) are
' matched as the program writes them. Readings are computed once a second from the state that the
' commands set: the drum warms while gas is on and cools otherwise, the beans follow the drum, the
' fan cools; an automatic roast runs its stored profile's gas and fan, and the homebrew model heats
' by itself. Profile slots live in memory for the run.
' Start: mono Roaster.exe PTY-PATH [roaster|homebrew] [APP-VERSION] [FIRMWARE] [PROFILE]
'   APP-VERSION is the roaster's application version, e.g. 3.010 (4.x is the bigger model).
'   PROFILE is the slot picked on the roaster's screen; a slot number typed on the standard input
'   picks another (a profile download asks the user to pick it on the roaster).
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Diagnostics
Imports System.Threading
Imports CF = CDat.CFunctions

Module Program
    Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private Output As FileStream
    Private ReadOnly Gate As New Object

    ' Modes as field 19 carries them (frmMain.SetChipMode).
    Const MainMenu = 0, ManualRoast = 2, AutoRun = 5, AutoPreHeat = 7, ManualPreHeat = 8, Cooling = 11

    ' Commands followed by a 4-digit value and the terminator; the rest are bare.
    Private ReadOnly ValueTags As Integer() = {3988, 4000, 4006, 11288, 40766, 40772, 40778, 40784, 40790, 40796,
        40820, 40832, 40838, 40856, 40862, 40868, 40886, 40892}
    Private ReadOnly LineTags As Integer() = {40874, 40880}
    Private ReadOnly BareTags As Integer() = {21552, 42432, 42440, 42448, 42504, 42554, 3980, 21624, 41188,
        46224, 46232, 46240, 47458, 48788, 79670}

    Class Slot
        Public Time As Integer
        Public Temp As Integer
        Public Lines As New List(Of String)
    End Class

    ' Settings from the command line.
    Private Homebrew As Boolean
    Private Version As Double = 3.01
    Private Firmware As String = "1.0"
    Private Bigger As Boolean

    ' Roaster state.
    Private Mode As Integer = MainMenu
    Private Counter, Gas, Fan As Integer, DrumSpeed As Integer = 30
    Private Ambient As Double = 22, Humidity As Double = 45
    Private Drum As Double = 22, Bean As Double = 22, Exhaust As Double = 22, Flue As Double = 22
    Private Rates(3), Deltas(3) As Double
    Private BeansIn As Boolean, WaitBeans As Integer
    Private LoadTemp As Integer = 200, DumpTemp As Integer = 210
    Private MaxBean As Integer = 240, MaxDrum As Integer = 300, MaxExht As Integer = 250, MaxFlue As Integer = 400
    Private Mix1, Mix2 As Integer
    Private CoolTime As Integer = 240, DestoneTime As Integer = 120, CoolLeft, DestoneLeft, CoolState As Integer
    Private Locked As Boolean, DumpTempReached As Integer
    Private ReadOnly Doors As Boolean() = {False, False, False}
    Private EvacLeft As Integer
    ' Readings are sent from the first identification on.
    Private Streaming As Boolean, NextReading As Long
    Private ReadOnly Slots As New SortedDictionary(Of Integer, Slot)
    Private CurProfile, WriteSlot As Integer, NewWrite As Boolean

    Private Function H(ByVal id As Integer) As String
        Return Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(id)
    End Function

    Sub Main(ByVal args As String())
        If args.Length > 1 Then Homebrew = args(1).ToLower = "homebrew"
        If args.Length > 2 Then Version = Double.Parse(args(2), Inv)
        If args.Length > 3 Then Firmware = args(3)
        If args.Length > 4 Then CurProfile = CInt(args(4))
        Bigger = Version >= 4.0
        ' Reading and writing get a stream each: Mono's FileStream shares one buffer for both.
        Dim input As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Output = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Console.WriteLine("Roaster on " & args(0) & ": " & If(Homebrew, "homebrew", "roaster") & " " & Version.ToString("0.000", Inv))
        Dim reader As New Thread(Sub() ReadLoop(input)) With {.IsBackground = True}
        reader.Start()
        Dim picker As New Thread(AddressOf PickLoop) With {.IsBackground = True}
        picker.Start()
        Dim clock As Stopwatch = Stopwatch.StartNew, nextTick As Long = 1000
        Do
            Thread.Sleep(50)
            SyncLock Gate
                If clock.ElapsedMilliseconds >= nextTick Then
                    nextTick += 1000
                    Tick()
                    If Streaming AndAlso clock.ElapsedMilliseconds >= NextReading Then Send(Telemetry())
                End If
                ' An identification starts the readings a full second later, so that its answer
                ' is the first line the program reads after opening the port.
                If NextReading < 0 Then NextReading = clock.ElapsedMilliseconds + 1000
            End SyncLock
        Loop
    End Sub

    Private Sub Send(ByVal tag As Integer, ParamArray fields As Object())
        Dim line As New StringBuilder(H(tag))
        For Each f In fields
            line.Append(H(30106)).Append(Convert.ToString(f, Inv))
        Next
        Send(line.ToString)
    End Sub

    Private Sub Send(ByVal line As String)
        Dim b As Byte() = Latin1.GetBytes(line & H(3994))
        Output.Write(b, 0, b.Length)
        Output.Flush()
    End Sub

    Private Sub ReadLoop(ByVal input As Stream)
        Dim buf(4095) As Byte, pending As String = ""
        Do
            Dim n As Integer = input.Read(buf, 0, buf.Length)
            If n <= 0 Then Thread.Sleep(50) : Continue Do
            SyncLock Gate
                pending = Parse(pending & Latin1.GetString(buf, 0, n))
            End SyncLock
        Loop
    End Sub

    ' The roaster's screen: each slot number typed on the standard input picks that profile.
    Private Sub PickLoop()
        Dim line As String = Console.ReadLine
        Do While line IsNot Nothing
            Dim n As Integer
            If Integer.TryParse(line.Trim, n) Then
                SyncLock Gate
                    CurProfile = n
                End SyncLock
                Console.WriteLine("Profile " & n & " picked")
            End If
            line = Console.ReadLine
        Loop
    End Sub

    ' Handles every whole command at the front of the text and returns what is left (a valued
    ' command whose terminator has not come yet).
    Private Function Parse(ByVal text As String) As String
        Do While text <> ""
            Dim tag As Integer = TagAt(text, 0)
            If tag <> 0 Then
                Dim rest As Integer = H(tag).Length
                If Array.IndexOf(ValueTags, tag) >= 0 Or Array.IndexOf(LineTags, tag) >= 0 Then
                    Dim t As Integer = text.IndexOf(H(3994), rest, StringComparison.Ordinal)
                    If t < 0 Then Return text
                    Try
                        Command(tag, text.Substring(rest, t - rest))
                    Catch ex As Exception
                        Console.WriteLine(ex.Message)
                    End Try
                    text = text.Substring(t + H(3994).Length)
                Else
                    Command(tag, "")
                    text = text.Substring(rest)
                End If
            Else
                ' Plain text runs up to the next tag; the program writes one command at a time.
                Dim stop_ As Integer = text.Length
                For i As Integer = 1 To text.Length - 1
                    If TagAt(text, i) <> 0 Then stop_ = i : Exit For
                Next
                PlainCommands(text.Substring(0, stop_))
                text = text.Substring(stop_)
            End If
        Loop
        Return ""
    End Function

    Private Function TagAt(ByVal text As String, ByVal index As Integer) As Integer
        For Each list In {ValueTags, LineTags, BareTags}
            For Each tag In list
                If String.CompareOrdinal(text, index, H(tag), 0, H(tag).Length) = 0 Then Return tag
            Next
        Next
        Return 0
    End Function

    Private Sub Command(ByVal tag As Integer, ByVal value As String)
        Console.WriteLine("<- " & H(tag) & value)
        Dim v As Integer = If(Array.IndexOf(ValueTags, tag) >= 0, CF.CleanInt(value), 0)
        Select Case tag
            Case 3988, 11288, 4000, 4006
                If Locked Then Send(40928, H(If(tag = 11288, 3988, tag))) : Return
                If tag = 4000 Then Fan = Clamp(v) Else If tag = 4006 Then DrumSpeed = Clamp(v) Else Gas = Clamp(v)
                Send(If(tag = 11288, 3988, tag))
            Case 40766 : MaxBean = v : Send(tag)
            Case 40772 : MaxDrum = v : Send(tag)
            Case 40778 : MaxExht = v : Send(tag)
            Case 40784 : MaxFlue = v : Send(tag)
            Case 40790 : LoadTemp = v : Send(tag)
            Case 40796 : DumpTemp = v : Send(tag)
            Case 40820 : Mix1 = v : Send(tag)
            Case 40832 : Mix2 = v : Send(tag)
            Case 40838
                ' Selecting an automatic profile: an empty slot is refused.
                If Not Slots.ContainsKey(v) Then Send(40928, H(tag)) : Return
                CurProfile = v : Send(tag)
            Case 40856
                WriteSlot = v : NewWrite = True : Send(tag)
            Case 40862
                ' A profile time of 0 empties the slot (the delete from the roaster profile list).
                If v <= 0 Then
                    Slots.Remove(WriteSlot)
                Else
                    GetSlot(WriteSlot).Time = v
                End If
                Send(tag)
            Case 40868 : GetSlot(WriteSlot).Temp = v : Send(tag)
            Case 40874, 40880
                ' One profile line; a new write replaces the slot's old lines.
                If NewWrite Then GetSlot(WriteSlot).Lines.Clear() : NewWrite = False
                If value.StartsWith(H(30106)) Then value = value.Substring(H(30106).Length)
                GetSlot(WriteSlot).Lines.Add(value)
                Send(tag)
            Case 40886, 40892
                If Not Slots.ContainsKey(v) Then Send(40928, H(tag)) : Return
                Dim s As Slot = Slots(v), f As New List(Of Object) From {v, s.Time, s.Temp}
                f.AddRange(s.Lines)
                Send(tag, f.ToArray)
            Case 42448
                ' The slot list: number, time, temperature for each, with a closing separator.
                Dim f As New List(Of Object)
                For Each kv In Slots
                    f.AddRange({kv.Key, kv.Value.Time, kv.Value.Temp})
                Next
                Send(H(40802) & String.Concat(f.ConvertAll(Function(x) H(30106) & x)) & H(30106))
            Case 42554, 79670
                ' Start (manual) and reset both answer with the current profile.
                If tag = 79670 Then MaxBean = 240 : MaxDrum = 300 : MaxExht = 250 : MaxFlue = 400 : Slots.Clear()
                Send(40760, CurProfile)
            Case 42440
                If Locked Then Send(40928, H(40850)) : Return
                Mode = ManualPreHeat : Send(40850)
            Case 42432
                If Locked Then Send(40928, H(40838)) : Return
                Mode = AutoPreHeat : Send(40844)
            Case 3980
                If Mode = AutoRun Then Mode = ManualRoast
                If Mode = AutoPreHeat Then Mode = ManualPreHeat
            Case 21552
                StopRoast() : Send(40808)
            Case 47458
                ' The bigger model's end of roast: the beans are dumped into the cooling tray. It is
                ' acknowledged as the cooling tray's other command is, leaving the program's
                ' cool-down on its start button until the user ends it.
                StopRoast() : Send(40898)
            Case 48788
                Mode = MainMenu : CoolState = 0 : Send(40898)
            Case 21624
                Send(40916)
            Case 46224, 46232, 46240
                Rates = New Double(3) {} : Deltas = New Double(3) {}
        End Select
    End Sub

    Private Sub PlainCommands(ByVal text As String)
        Console.WriteLine("<- " & text.Replace(vbCr, "\r").Replace(vbLf, "\n").Replace(vbNullChar, "\0"))
        Dim m As Match
        Do While text <> ""
            m = Regex.Match(text, "^(VER|Rule|S0|PPRDF|PTST@|PRSE0@|CURR\0|D00000000|27960|L(\d)(\d)(\d)00)")
            If m.Success Then
                Select Case m.Value
                    Case "VER"
                        Streaming = True : NextReading = -1
                        Send(H(If(Homebrew, 40734, 40714)) & H(30106) & "HW" & Version.ToString("0.000", Inv) & H(30106) & Firmware)
                    Case "Rule" : Send(40754, MaxBean, MaxDrum, MaxExht, MaxFlue)
                    Case "S0" : StopRoast() : Send(40808)
                    ' A profile import: the roaster at its menu, as a download from its list starts.
                    Case "PPRDF" : Send(40808)
                    Case "PTST@" : Locked = True : Gas = 0 : StopRoast() : Send(40910)
                    Case "D00000000" : Send(4006) ' the drum speed command of a model without drum speed control
                    Case "27960" : If EvacLeft = 0 Then EvacLeft = 3 ' a repeat of the command does not restart a running evac
                    Case Else
                        If m.Groups(2).Success Then Doors_(CInt(m.Groups(2).Value), CInt(m.Groups(3).Value), CInt(m.Groups(4).Value)) : Send(40904)
                End Select
            Else
                m = Regex.Match(text, "^(?:([GFS])(\d{4})000000|([OP])(\d{4})000|(PTMA|PLDT|DRPM)(\d{4})@|\*,PRO,(S[GFD]),(\d{4})\r\n|!3([GHY])(\d{4})\r|(GAS|FAN|DSPEED)(\d{4})\0)")
                If Not m.Success Then Return
                Dim v As Integer = 0, what As String = ""
                For g As Integer = 1 To m.Groups.Count - 1 Step 2
                    If m.Groups(g).Success Then what = m.Groups(g).Value : v = CInt(m.Groups(g + 1).Value)
                Next
                If text.StartsWith("!") Then what = "!" & what
                Select Case what
                    Case "G", "SG", "!G", "GAS"
                        If Not Locked Then Gas = Clamp(v)
                        Send(3988)
                    Case "F", "SF", "!H", "FAN"
                        If Not Locked Then Fan = Clamp(v)
                        Send(4000)
                    Case "S", "SD", "!Y", "DRPM", "DSPEED"
                        If Not Locked Then DrumSpeed = Clamp(v)
                        Send(4006)
                    Case "O" : CoolTime = v : Send(40814)
                    Case "P" : DestoneTime = v : Send(40826)
                    Case "PTMA" : DumpTemp = v
                    Case "PLDT" : LoadTemp = v
                End Select
                If what = "" Then Return
            End If
            text = text.Substring(m.Length)
        Loop
    End Sub

    ' The e-stop panel: L1n000 opens door n (L02000/L02100 doors 2 and 3), L0.. closes them,
    ' L10000 restarts once all doors are closed, L32000 clears the cooling tray.
    Private Sub Doors_(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer)
        If a = 3 Then CoolState = 3 : CoolLeft = 0 : Return
        If b = 0 Then
            If Array.IndexOf(Doors, True) < 0 Then Locked = False
            Return
        End If
        Dim door As Integer = If(a = 1, 0, If(c = 1, 2, 1))
        Doors(door) = (b = 2)
    End Sub

    Private Function GetSlot(ByVal n As Integer) As Slot
        If Not Slots.ContainsKey(n) Then Slots(n) = New Slot
        Return Slots(n)
    End Function

    Private Function Clamp(ByVal v As Integer) As Integer
        Return Math.Max(0, Math.Min(100, v))
    End Function

    ' A roast that ends on the bigger model goes to the cooling tray; otherwise back to the menu.
    Private Sub StopRoast()
        ' A stop while the beans cool (a repeat, with the beans already out) leaves the cooling running.
        If Mode = Cooling Then Return
        If Bigger And BeansIn Then
            Mode = Cooling : CoolState = 2 : CoolLeft = CoolTime : DestoneLeft = DestoneTime
        Else
            Mode = MainMenu
        End If
        Counter = 0 : Gas = 0 : BeansIn = False : WaitBeans = 0 : DumpTempReached = 0
    End Sub

    ' One second of the roaster.
    Private Sub Tick()
        Dim before As Double() = {Drum, Bean, Exhaust, Flue}
        Dim heat As Double = If(Locked, 0, Gas) / 100.0 * 7.0
        Drum += heat - (Drum - Ambient) * (0.012 + Fan / 100.0 * 0.01)
        Bean += (Drum - Bean) * If(BeansIn, 0.04, 0.15)
        Exhaust += (Ambient + (Drum - Ambient) * 0.7 - Exhaust) * 0.2
        Flue += (Ambient + (Drum - Ambient) * 1.2 - Flue) * 0.2
        Dim now As Double() = {Drum, Bean, Exhaust, Flue}
        For i As Integer = 0 To 3
            Rates(i) = (now(i) - before(i)) * 60
            Deltas(i) += (Rates(i) - Deltas(i)) * 0.2
        Next
        Humidity = 45 - (Drum - Ambient) * 0.05

        Select Case Mode
            Case ManualPreHeat, AutoPreHeat
                ' Preheated: the beans go in a few seconds after the load temperature is reached.
                If Drum >= LoadTemp Then
                    Mode = If(Mode = AutoPreHeat, AutoRun, ManualRoast) : WaitBeans = 5
                End If
            Case ManualRoast, AutoRun
                If Not BeansIn AndAlso WaitBeans > 0 Then
                    WaitBeans -= 1
                    If WaitBeans = 0 Then BeansIn = True : Bean = Ambient + 20 : Counter = 0
                End If
                If BeansIn Then Counter += 1
                ' An automatic roast ends after its profile's time.
                If Mode = AutoRun AndAlso Slots.ContainsKey(CurProfile) AndAlso Counter >= Slots(CurProfile).Time Then StopRoast()
            Case Cooling
                Fan = 100
                If CoolState = 2 Then
                    CoolLeft -= 1
                    If CoolLeft <= 0 Then CoolState = 4
                ElseIf CoolState = 4 Then
                    DestoneLeft -= 1
                    If DestoneLeft <= 0 Then CoolState = 0 : Mode = MainMenu
                ElseIf CoolState = 3 Then
                    CoolState = 0 : Mode = MainMenu
                End If
        End Select
        ' Running a stored profile, the roaster takes gas and fan (and drum speed) from the
        ' profile's line for the roast's second; preheating for it, and on the homebrew model
        ' (which is sent no gas), it heats by itself toward the load temperature.
        If Mode = AutoRun AndAlso BeansIn AndAlso Slots.ContainsKey(CurProfile) AndAlso Slots(CurProfile).Lines.Count > 0 Then
            Dim lines As List(Of String) = Slots(CurProfile).Lines
            Dim f As String() = Split(lines(Math.Min(Counter, lines.Count) - 1), H(30106))
            Gas = Clamp(CF.CleanInt(f(0))) : Fan = Clamp(CF.CleanInt(f(1)))
            If f.Length > 2 Then DrumSpeed = Clamp(CF.CleanInt(f(2)))
        ElseIf Mode = AutoPreHeat Or Mode = AutoRun Or (Homebrew And (Mode = ManualPreHeat Or Mode = ManualRoast)) Then
            Gas = If(Drum < LoadTemp, 100, 0)
        End If
        If EvacLeft > 0 Then
            EvacLeft -= 1
            If EvacLeft = 0 Then Send(40922)
        End If
    End Sub

    ' One telemetry line: 1 ambient, 2 humidity, 3-6 drum, bean, exhaust, flue, 7-10 rates,
    ' 15 roast counter, 17 profile, 19-20 mode and sub-item, 21 gas, 22 fan, 23 control lock,
    ' 24-27 delta; the bigger model adds 28 drum speed, 29-32 cooling left/time and destoning
    ' left/time, 33-35 dump data, 36 cooling/dump state.
    Private Function Telemetry() As String
        Dim f(If(Bigger, 36, 27)) As Object
        For i As Integer = 1 To f.Length - 1 : f(i) = 0 : Next
        f(1) = CInt(Ambient) : f(2) = CInt(Humidity)
        f(3) = Drum.ToString("0.0", Inv) : f(4) = Bean.ToString("0.0", Inv)
        f(5) = Exhaust.ToString("0.0", Inv) : f(6) = Flue.ToString("0.0", Inv)
        For i As Integer = 0 To 3
            f(7 + i) = CInt(Rates(i)) : f(24 + i) = CInt(Deltas(i))
        Next
        f(15) = Counter : f(17) = CurProfile : f(19) = Mode : f(20) = 0
        f(21) = Gas : f(22) = Fan : f(23) = If(Locked, 1, 0)
        If Bigger Then
            f(28) = DrumSpeed : f(29) = CoolLeft : f(30) = CoolTime : f(31) = DestoneLeft : f(32) = DestoneTime
            If Bean >= DumpTemp AndAlso DumpTempReached = 0 Then DumpTempReached = Counter
            f(33) = CInt(Bean) : f(34) = DumpTempReached : f(35) = DumpTemp : f(36) = CoolState
        End If
        Dim line As New StringBuilder(H(31960))
        For i As Integer = 1 To f.Length - 1
            line.Append(H(30106)).Append(Convert.ToString(f(i), Inv))
        Next
        Return line.ToString
    End Function
End Module
