Imports System.Text
Imports SelriVio

''' <summary>The firmware updater's jobs, run through its main form as the program starts it.</summary>
<Collection("Forms")>
Public Class SelriVioTests
    Implements IDisposable

    Private ReadOnly Dir As String = Application.StartupPath
    Private ReadOnly Server As New FileServer

    Public Sub New()
        ' Removes the temp folder and FlexUpd.exe left by an earlier test, so every test starts
        ' without them; File.Delete does not throw when the file is missing.
        If Directory.Exists(Path.Combine(Dir, "temp")) Then Directory.Delete(Path.Combine(Dir, "temp"), True)
        File.Delete(Path.Combine(Dir, "FlexUpd.exe"))
    End Sub

    Private Sub WriteIni(url1 As String, url2 As String, version As String)
        ' Puts the two server addresses and the installed version on three vbCr-separated lines;
        ' for example, WriteIni(Server.Url, Server.Url, "1.4") writes the server address twice,
        ' then 1.4.
        File.WriteAllText(Path.Combine(Dir, "FlexUpd.exe.ini"), url1 & vbCr & url2 & vbCr & version)
    End Sub

    Private Sub Serve(tempIni As String, ParamArray files As String())
        ' The temp.ini body is served exactly as given, and each listed name is served as "image
        ' of <name>", so a test can compare the bytes it downloaded.
        Server.Files("temp.ini") = Encoding.ASCII.GetBytes(tempIni)
        For Each f In files
            Server.Files(f) = Encoding.ASCII.GetBytes("image of " & f)
        Next
    End Sub

    ''' <summary>Starts the program's main form and returns its status line when the check ends.</summary>
    Private Function RunCheck(answers As Dialogs) As String
        Dim f = SelriVio.My.MyProject.Forms.frmMain
        ' The answers object is disposed as soon as Show returns, so it only covers dialogs raised
        ' while the check runs.
        Using answers
            f.Show()
        End Using
        Dim result = f.lblResponse.Text
        ' Stops the splash timer before disposal so that it cannot fire on the form once the
        ' result has been read.
        f.tmrSplash.Enabled = False
        ' Disposing the default instance makes My.Forms build a new frmMain for the next run.
        f.Dispose()
        Return result
    End Function

    <Fact>
    Public Sub SameVersionIsAlreadyUpToDate()
        WriteIni(Server.Url, Server.Url, "1.4")
        Serve("1.4*notes*fw.bin")
        Assert.Equal("Already UptoDate!", RunCheck(New Dialogs()))
    End Sub

    <Fact>
    Public Sub BothAddressesFailingIsAConnectionError()
        ' Nothing listens on port 1 of the loopback address, so both attempts fail.
        WriteIni("http://127.0.0.1:1/", "http://127.0.0.1:1/", "1.3")
        Assert.Equal("Connection Error 1404.. Try again later!", RunCheck(New Dialogs()))
    End Sub

    <Fact>
    Public Sub FallsBackToTheSecondAddressAndDownloadsANewerFirmware()
        WriteIni("http://127.0.0.1:1/", Server.Url, "1.3")
        Serve("1.4*notes*fw.bin*fw2.hex", "fw.bin", "fw2.hex")
        ' Removing any old fw.bin means its content afterwards proves it was downloaded.
        File.Delete(Path.Combine(Dir, "fw.bin"))
        Dim answers As New Dialogs("Yes")
        Assert.Equal("Update Completed! restarting please wait!.", RunCheck(answers))
        Assert.Equal("image of fw.bin", File.ReadAllText(Path.Combine(Dir, "fw.bin")))
        Assert.True(File.Exists(Path.Combine(Dir, "fw2.hex")))
    End Sub

    ''' <summary>
    ''' Runs the check, keeping each status text and progress that the window draws on screen; the
    ''' probe, if any, looks at the window every 100 ms.
    ''' </summary>
    Private Function RunCheck(answers As Dialogs, drawn As List(Of String), Optional probe As Action(Of frmMain) = Nothing) As String
        Dim f = SelriVio.My.MyProject.Forms.frmMain
        ' Paint handlers record what was actually redrawn, not just property values, so a change
        ' the window never painted is not counted.
        AddHandler f.lblResponse.Paint, Sub() drawn.Add(f.lblResponse.Text)
        AddHandler f.PB.Paint, Sub() drawn.Add("progress " & f.PB.Value & " of " & f.PB.Maximum)
        ' A WinForms timer ticks on the UI thread, only while messages are pumped during the
        ' check.
        Dim tick As New Timer With {.Interval = 100}
        AddHandler tick.Tick, Sub() probe(f)
        ' With no probe the timer stays off, so the Tick lambda never calls Nothing.
        tick.Enabled = probe IsNot Nothing
        Try
            Return RunCheck(answers)
        Finally
            ' The timer is disposed even when the check throws.
            tick.Dispose()
        End Try
    End Function

    <Fact>
    Public Sub CancelOnTheShownWindowDuringTheCheck()
        WriteIni(Server.Url, Server.Url, "1.3")
        ' 200000 filler characters and a 20 ms delay per chunk keep the transfer running long
        ' enough to cancel.
        Serve("1.4*notes*" & New String("x"c, 200000))
        Server.ChunkDelayMs = 20
        Dim drawn As New List(Of String)
        ' Clicks only after something has been painted and Cancel is visible, and stops once the
        ' cancel status shows, so the 100 ms probe does not click again.
        Assert.Equal("Connection Cancelled!", RunCheck(New Dialogs(), drawn,
            Sub(f) If drawn.Count > 0 AndAlso f.cmdCancel.Visible AndAlso f.lblResponse.Text <> "Connection Cancelled!" Then f.cmdCancel.PerformClick()))
    End Sub

    <Fact>
    Public Sub TheWindowShowsTheDownloadWhileTheFirmwareComesIn()
        WriteIni(Server.Url, Server.Url, "1.3")
        Serve("1.4*notes*slow.bin")
        ' Replaces the "image of" body with 60000 zero bytes, so the progress maximum becomes
        ' 60000.
        Server.Files("slow.bin") = New Byte(59999) {}
        Server.ChunkDelayMs = 20
        Dim drawn As New List(Of String)
        Assert.Equal("Update Completed! restarting please wait!.", RunCheck(New Dialogs("Yes"), drawn))
        Assert.Contains("Downloading Firmware.. please wait.", drawn)
        ' Requires an intermediate step: "progress 1200 of 60000" matches, while "progress 0 of
        ' 60000" and the full value do not.
        Assert.Contains(drawn, Function(d) d Like "progress [1-9]* of 60000" AndAlso d <> "progress 60000 of 60000")
    End Sub

    <Fact>
    Public Sub AcceptingTheEulaStoresTheFlagAndGoesOnToTheCheck()
        ' Writes 21 vbCr-separated fields: nineteen "#", then "1" as the twentieth, then "#".
        File.WriteAllText(Path.Combine(Dir, "FlexUpd.exe"), String.Join(vbCr, Enumerable.Repeat("#", 19)) & vbCr & "1" & vbCr & "#")
        WriteIni(Server.Url, Server.Url, "1.4")
        Serve("1.4*notes")
        Directory.CreateDirectory(Path.Combine(Dir, "amd64"))
        ' The path is relative to the working directory, four levels up.
        File.Copy("../../../../stubs/amd64/dpinst.exe", Path.Combine(Dir, "amd64", "dpinst.exe"), True)
        Dim answers As New Dialogs("frmEULA.cmdYes", "OK")
        Assert.Equal("Already UptoDate!", RunCheck(answers))
        Assert.DoesNotContain(answers.Messages, Function(m) m.StartsWith("Error - Unable to install driver properly"))
        ' The rewritten file must contain no carriage return.
        Assert.DoesNotContain(vbCr, File.ReadAllText(Path.Combine(Dir, "FlexUpd.exe")))
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test, so the server stops and the written files are removed
    ''' every time.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
        File.Delete(Path.Combine(Dir, "FlexUpd.exe"))
        File.Delete(Path.Combine(Dir, "FlexUpd.exe.ini"))
    End Sub
End Class
