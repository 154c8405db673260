' Shows one roast profile as a report in the RPV viewer. Callers set the public string and bitmap
' fields and fill RCD before the form is first activated. On that first activation, LoadReport
' encodes each bitmap as Base64 BMP text and replaces negative crack start or end times with "-".
' It then adds all the values as a single row to the "ProfileRow" table of a new DSMain, picks one
' of two report files by frmMain.proSweet, binds the data and refreshes the viewer.
Imports System.Drawing.Imaging

Public Class frmExport

    ''' <summary>
    ''' These strings go into the report row unchanged; LoadReport does no formatting or conversion
    ''' on them.
    ''' </summary>
    Public Modified As String, ProfNum As String, ProfName As String, ProfTime As String, BatchSize As String, LoadTemp As String, DumpTemp As String, Ambient As String, Humidity As String, CupNotes As String, TurnPoint As String, FirstCrack As String
    ''' <summary>
    ''' Each bitmap that is Nothing becomes an empty string in the report row rather than an error.
    ''' </summary>
    Public ImGraph As Bitmap, ImCup As Bitmap, imBCPM As Bitmap

    ''' <summary>
    ''' LoadReport overwrites FirstStart, FirstEnd, SecondStart and SecondEnd in place when they
    ''' hold negative numbers, so a second call sees "-" in those fields.
    ''' </summary>
    Public FirstStart As String, FirstEnd As String, FirstDiff As String, SecondStart As String, SecondEnd As String, SecondDiff As String, RoRAvg As String, RoRAvg1 As String, RoRMode As String
    Public RoRMode1 As String, DevT1 As String, DevT2 As String, DevTC1 As String, DevTC2 As String, DevTR1 As String, DevTR2 As String, DevTCR1 As String, DevTCR2 As String, DevDiff1 As String
    Public DevDiff2 As String, DevDiffR1 As String, DevDiffR2 As String

    'Agtron
    Public AGResult As String, AGName As String, AGAvg As String, AGMode As String, AGSD As String
    Public ImAG As Bitmap, ImRoast As Bitmap
    Public EndWeight As String, LossPCent As String, LossWeight As String, AgtronColor As String, RoastCupScore As String

#Region "Extra Deviation Data"
    ''' <summary>
    ''' These are typed Object with a default of "-", so a report built without setting them shows a
    ''' dash; they fill the last four values of the row.
    ''' </summary>
    Public DevTime1CrackDuration As Object = "-"
    Public DevTime2CrackDuration As Object = "-"
    Public DevTime1RoastDuration As Object = "-"
    Public DevTime2RoastDuration As Object = "-"
#End Region

    ''' <summary>
    ''' LoadReport reads rows 0 to 9 and columns 1 to 13 and never column 0, so RCD needs at least
    ''' ten rows and fourteen columns or the indexing throws. DBNull cells become empty strings
    ''' through ToString.
    ''' </summary>
    Public RCD As New DataTable

    ''' <summary>
    ''' Saves the image as uncompressed BMP into memory and returns Base64 text, which is 4
    ''' characters per 3 bytes; a 30,054-byte BMP becomes 40,072 characters.
    ''' </summary>
    Public Function ConvertImageToBase64String(ByVal img As Image) As String
        If IsNothing(img) Then
            Return ""
        End If
        Dim ms As IO.MemoryStream = New IO.MemoryStream

        img.Save(ms, ImageFormat.Bmp)
        Dim bytes As Byte() = ms.ToArray()
        ms.Close()
        Return Convert.ToBase64String(bytes)
    End Function

    Public Sub LoadReport()

        Dim ds1 As DSMain = New DSMain

        Dim imgstring As String
        Dim imgstring2 As String
        Dim imgstring3 As String
        Dim imgstring4 As String
        Dim imgstring5 As String

        imgstring = ConvertImageToBase64String(ImGraph)
        imgstring2 = ConvertImageToBase64String(ImCup)
        imgstring3 = ConvertImageToBase64String(imBCPM)
        imgstring4 = ConvertImageToBase64String(ImAG)
        imgstring5 = ConvertImageToBase64String(ImRoast)

        ' The IsNumeric check lets non-numeric text such as "-" or "" pass through untouched. Only
        ' a negative number is blanked: "-1" becomes "-", while "0" and "12.5" stay.
        If IsNumeric(FirstStart) Then
            If Val(FirstStart) < 0 Then
                FirstStart = "-"
            End If
        End If

        If IsNumeric(SecondStart) Then
            If Val(SecondStart) < 0 Then
                SecondStart = "-"
            End If
        End If

        If IsNumeric(FirstEnd) Then
            If Val(FirstEnd) < 0 Then
                FirstEnd = "-"
            End If
        End If

        If IsNumeric(SecondEnd) Then
            If Val(SecondEnd) < 0 Then
                SecondEnd = "-"
            End If
        End If

        RPV.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ' Rows.Add fills columns by position, so this order must match the ProfileRow column
        ' order. There are 48 scalar and image values, then 130 RCD values grouped by column
        ' (column 1 rows 0 to 9, then column 2, and so on), then the four extras. For example,
        ' RCD.Rows(3).Item(2) is value 62, since column 1 takes 49 to 58. The extras go in the
        ' order crack 1, roast 1, crack 2, roast 2, unlike their declaration order.
        ds1.Tables("ProfileRow").Rows.Add(ProfNum, ProfName, ProfTime, BatchSize, LoadTemp, DumpTemp, Ambient, Humidity, CupNotes, imgstring,
                                              imgstring2, imgstring3, FirstStart, FirstEnd, SecondStart,
                                              SecondEnd, FirstDiff, SecondDiff, RoRAvg, RoRMode, imgstring4, AGResult, AGName, AGAvg, AGMode, AGSD,
                                              DevT1, DevT2, imgstring5, DevTR1, DevTR2, DevTCR1, DevTCR2, DevTC1, DevTC2, DevDiff1, DevDiff2, DevDiffR1, DevDiffR2,
                                              RoRAvg1, RoRMode1, Modified, TurnPoint, EndWeight, LossPCent, LossWeight, AgtronColor, RoastCupScore,
                                              RCD.Rows(0).Item(1).ToString, RCD.Rows(1).Item(1).ToString, RCD.Rows(2).Item(1).ToString, RCD.Rows(3).Item(1).ToString, RCD.Rows(4).Item(1).ToString, RCD.Rows(5).Item(1).ToString, RCD.Rows(6).Item(1).ToString, RCD.Rows(7).Item(1).ToString, RCD.Rows(8).Item(1).ToString, RCD.Rows(9).Item(1).ToString,
                                              RCD.Rows(0).Item(2).ToString, RCD.Rows(1).Item(2).ToString, RCD.Rows(2).Item(2).ToString, RCD.Rows(3).Item(2).ToString, RCD.Rows(4).Item(2).ToString, RCD.Rows(5).Item(2).ToString, RCD.Rows(6).Item(2).ToString, RCD.Rows(7).Item(2).ToString, RCD.Rows(8).Item(2).ToString, RCD.Rows(9).Item(2).ToString,
                                              RCD.Rows(0).Item(3).ToString, RCD.Rows(1).Item(3).ToString, RCD.Rows(2).Item(3).ToString, RCD.Rows(3).Item(3).ToString, RCD.Rows(4).Item(3).ToString, RCD.Rows(5).Item(3).ToString, RCD.Rows(6).Item(3).ToString, RCD.Rows(7).Item(3).ToString, RCD.Rows(8).Item(3).ToString, RCD.Rows(9).Item(3).ToString,
                                              RCD.Rows(0).Item(4).ToString, RCD.Rows(1).Item(4).ToString, RCD.Rows(2).Item(4).ToString, RCD.Rows(3).Item(4).ToString, RCD.Rows(4).Item(4).ToString, RCD.Rows(5).Item(4).ToString, RCD.Rows(6).Item(4).ToString, RCD.Rows(7).Item(4).ToString, RCD.Rows(8).Item(4).ToString, RCD.Rows(9).Item(4).ToString,
                                              RCD.Rows(0).Item(5).ToString, RCD.Rows(1).Item(5).ToString, RCD.Rows(2).Item(5).ToString, RCD.Rows(3).Item(5).ToString, RCD.Rows(4).Item(5).ToString, RCD.Rows(5).Item(5).ToString, RCD.Rows(6).Item(5).ToString, RCD.Rows(7).Item(5).ToString, RCD.Rows(8).Item(5).ToString, RCD.Rows(9).Item(5).ToString,
                                              RCD.Rows(0).Item(6).ToString, RCD.Rows(1).Item(6).ToString, RCD.Rows(2).Item(6).ToString, RCD.Rows(3).Item(6).ToString, RCD.Rows(4).Item(6).ToString, RCD.Rows(5).Item(6).ToString, RCD.Rows(6).Item(6).ToString, RCD.Rows(7).Item(6).ToString, RCD.Rows(8).Item(6).ToString, RCD.Rows(9).Item(6).ToString,
                                              RCD.Rows(0).Item(7).ToString, RCD.Rows(1).Item(7).ToString, RCD.Rows(2).Item(7).ToString, RCD.Rows(3).Item(7).ToString, RCD.Rows(4).Item(7).ToString, RCD.Rows(5).Item(7).ToString, RCD.Rows(6).Item(7).ToString, RCD.Rows(7).Item(7).ToString, RCD.Rows(8).Item(7).ToString, RCD.Rows(9).Item(7).ToString,
                                              RCD.Rows(0).Item(8).ToString, RCD.Rows(1).Item(8).ToString, RCD.Rows(2).Item(8).ToString, RCD.Rows(3).Item(8).ToString, RCD.Rows(4).Item(8).ToString, RCD.Rows(5).Item(8).ToString, RCD.Rows(6).Item(8).ToString, RCD.Rows(7).Item(8).ToString, RCD.Rows(8).Item(8).ToString, RCD.Rows(9).Item(8).ToString,
                                              RCD.Rows(0).Item(9).ToString, RCD.Rows(1).Item(9).ToString, RCD.Rows(2).Item(9).ToString, RCD.Rows(3).Item(9).ToString, RCD.Rows(4).Item(9).ToString, RCD.Rows(5).Item(9).ToString, RCD.Rows(6).Item(9).ToString, RCD.Rows(7).Item(9).ToString, RCD.Rows(8).Item(9).ToString, RCD.Rows(9).Item(9).ToString,
                                              RCD.Rows(0).Item(10).ToString, RCD.Rows(1).Item(10).ToString, RCD.Rows(2).Item(10).ToString, RCD.Rows(3).Item(10).ToString, RCD.Rows(4).Item(10).ToString, RCD.Rows(5).Item(10).ToString, RCD.Rows(6).Item(10).ToString, RCD.Rows(7).Item(10).ToString, RCD.Rows(8).Item(10).ToString, RCD.Rows(9).Item(10).ToString,
                                              RCD.Rows(0).Item(11).ToString, RCD.Rows(1).Item(11).ToString, RCD.Rows(2).Item(11).ToString, RCD.Rows(3).Item(11).ToString, RCD.Rows(4).Item(11).ToString, RCD.Rows(5).Item(11).ToString, RCD.Rows(6).Item(11).ToString, RCD.Rows(7).Item(11).ToString, RCD.Rows(8).Item(11).ToString, RCD.Rows(9).Item(11).ToString,
                                              RCD.Rows(0).Item(12).ToString, RCD.Rows(1).Item(12).ToString, RCD.Rows(2).Item(12).ToString, RCD.Rows(3).Item(12).ToString, RCD.Rows(4).Item(12).ToString, RCD.Rows(5).Item(12).ToString, RCD.Rows(6).Item(12).ToString, RCD.Rows(7).Item(12).ToString, RCD.Rows(8).Item(12).ToString, RCD.Rows(9).Item(12).ToString,
                                              RCD.Rows(0).Item(13).ToString, RCD.Rows(1).Item(13).ToString, RCD.Rows(2).Item(13).ToString, RCD.Rows(3).Item(13).ToString, RCD.Rows(4).Item(13).ToString, RCD.Rows(5).Item(13).ToString, RCD.Rows(6).Item(13).ToString, RCD.Rows(7).Item(13).ToString, RCD.Rows(8).Item(13).ToString, RCD.Rows(9).Item(13).ToString,
                                              DevTime1CrackDuration, DevTime1RoastDuration, DevTime2CrackDuration, DevTime2RoastDuration)

        RPV.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        ' frmMain.proSweet chooses which report definition file, under the startup folder, renders
        ' this same row.
        If frmMain.proSweet = False Then
            RPV.LocalReport.ReportPath = Application.StartupPath & "UNREADABLE_26960"
        Else
            RPV.LocalReport.ReportPath = Application.StartupPath & "UNREADABLE_26996"
        End If


        ' Clearing first makes sure only this dataset is bound. The source name "ProfileRow" must
        ' match the dataset name the report file expects, or the report finds no data.
        RPV.LocalReport.DataSources.Clear()
        RPV.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("ProfileRow", ds1.Tables(0)))
        RPV.DocumentMapCollapsed = True
        ' Rendering happens here, after the path, mode and data source are all set; setting any of
        ' them after this call needs another refresh.
        RPV.RefreshReport()

    End Sub

#Region "Variables"

    ''' <summary>
    ''' Makes sure the report is built only once per form instance, even though Activated fires on
    ''' every return of focus.
    ''' </summary>
    Dim Pic_Exported As Boolean = False
#End Region

    ''' <summary>
    ''' The flag is set before LoadReport runs, so if LoadReport throws, later activations do not
    ''' retry it.
    ''' </summary>
    Private Sub frmExportc8_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If Pic_Exported = False Then
            Pic_Exported = True

            LoadReport()


        End If
    End Sub

    ''' <summary>
    ''' Does nothing; the report is built on the first Activated event instead.
    ''' </summary>
    Private Sub frmExport_Load(sender As Object, e As EventArgs) Handles Me.Load


    End Sub


End Class
