Imports System.IO
Imports CProf

Public Class CSetProfTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own folder under the temp
    ''' path.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "csetprof" & Guid.NewGuid.ToString("N"))

    <Fact>
    Public Sub SettingSurvivesUpdateAndReload()
        Directory.CreateDirectory(Folder)
        Dim f As String = Path.Combine(Folder, "Settings.ini")
        Dim s As New CSet.CSettings
        s.SettingsFile = f
        ' No settings file exists yet, so the defaults are read.
        Assert.Equal(180, s.LoadTemp) ' no file: the defaults
        s.DataPort = "COM7"
        ' The first value comes back as MaxBeanTemp and the fifth as LoadTemp.
        s.SetMaxTemps(230, 240, 250, 260, 190)
        ' For Heating3, 170 comes back as Max3 and 60 as Gas3.
        s.TempControls(CSet.CSettings.RoastUnits.Heating3, True, 150, 170, 60, 40)
        s.UpdateSettings()

        ' A second instance reading the same file shows that UpdateSettings wrote the values to
        ' the file.
        Dim r As New CSet.CSettings
        r.SettingsFile = f
        Assert.Equal("COM7", r.DataPort)
        Assert.Equal(230, r.MaxBeanTemp)
        Assert.Equal(190, r.LoadTemp)
        Assert.Equal(170, r.Max3)
        Assert.Equal(60, r.Gas3)
    End Sub

    <Fact>
    Public Sub ProfileSurvivesWriteLoadAndDelete()
        Dim p As New Profiler With {.ProfilesFolder = Folder & "\"}
        Dim Data As New DataSet
        Data.Tables.Add(RoasterTests.H(33290)).Columns.Add("Time")
        Data.Tables(0).Rows.Add("12")
        Data.Tables.Add(RoasterTests.H(33890)).Columns.Add("Bean Temp")
        Data.Tables(1).Rows.Add("101")
        Dim Cup As Profiler.ExtraData
        Cup.Acidity = 7 : Cup.Flavour = 9 : Cup.CupNotes = "nutty"
        Dim Adv As Profiler.AdvancedData
        Adv.Use2 = 1 : Adv.Min2 = 150 : Adv.Max2 = 170 : Adv.Gas2 = 60 : Adv.Fan2 = 40 : Adv.Ignore2 = 3

        p.UpdateProfile(5, "Kenya", 250, "12:00", 180, 210, "21", "40", Cup, Adv, Data, "55", 0, "rules", 0, New DataTable, New DataTable, "extra")
        ' Separators follow the stored name, so only the first eight characters are compared.
        Assert.Equal("Kenya;;;", p.GetProfileName(5, False, False).Substring(0, 8))
        Assert.Equal("", p.GetProfileName(6, False, False))

        Dim ds As DataSet = p.LoadProfile(5)
        Dim d As DataTable = ds.Tables(Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43961))
        Assert.Equal("101", ds.Tables(Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)).Rows(0).Item(0))
        Assert.Equal("12", ds.Tables(0).Rows(0).Item(0))
        ' The table fetched by name is the fifth table of the loaded set.
        Assert.Same(d, ds.Tables(4))
        Assert.Equal("Kenya", d.Rows(0).Item(0))
        ' Row 8 holds Acidity as text, row 18 the cup notes, row 20 the six unit-2 values in order
        ' and row 31 the rules text.
        Assert.Equal("7", d.Rows(8).Item(0))
        Assert.Equal("nutty", d.Rows(18).Item(0))
        Assert.Equal(Split("1,150,170,60,40,3", ","), Split(d.Rows(20).Item(0).ToString, Coffee_Roast.Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46806)))
        Assert.Equal("rules", d.Rows(31).Item(0))
        Assert.Equal("extra", p.ExtraCupData)

        ' A cloud download written into another slot is the same profile there.
        p.WriteOverProfile(6, p.GetProfileData(5))
        Assert.Equal("Kenya", p.LoadProfile(6).Tables(4).Rows(0).Item(0))

        p.DeleteProfile(5)
        Assert.Equal("", p.GetProfileName(5, True, False))
        ' After the delete, slot 5 has no name and loading it throws FileNotFoundException.
        Assert.Throws(Of FileNotFoundException)(Function() p.LoadProfile(5))
    End Sub
End Class
