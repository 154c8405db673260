Imports Coffee_Roast

Public Class ResourcesTests
    <Fact>
    Public Sub KeyedLanguageStringComesBackFromTheResourceManager()
        Assert.Equal("Warning", modLanguages.ResourceMngr.GetString("tWarning"))
        Assert.Equal("Flue Temp", modLanguages.ResourceMngr.GetString("FLUE_TEMP"))
    End Sub

    <Fact>
    Public Sub NumberedResourceHoldsTheSameTokenAsTheHiddenStringLookup()
        Assert.Equal(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43961), Coffee_Roast.My.Resources.str43961)
    End Sub

    <Fact>
    Public Sub FormResourcesGiveTheirImagesAndImageLists()
        ' The same base name and assembly that frmMain's ComponentResourceManager reads.
        Dim resources As New Resources.ResourceManager("Coffee_Roast.frmMain", GetType(modLanguages).Assembly)
        Dim img = CType(resources.GetObject("lockTP.Image"), Image)
        Assert.Equal(New Size(20, 20), img.Size)
        Dim il As New ImageList()
        il.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), ImageListStreamer)
        Assert.Equal(2, il.Images.Count)
    End Sub

    <Fact>
    Public Sub SavedSettingIsReadBack()
        Dim settings = Coffee_Roast.My.MySettings.Default
        Dim old As String = settings.userval
        settings.userval = "roaster1"
        settings.Save()
        settings.userval = ""
        settings.Reload()
        Assert.Equal("roaster1", settings.userval)
        settings.userval = old
        settings.Save()
    End Sub
End Class
