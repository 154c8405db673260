Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Math

Partial Public Class frmProfileComparer
    Inherits System.Windows.Forms.Form

    'Basic shared vars - 1/11/11

    'Local DataSet
    Dim LocalSet As DataSet 'DataSet

    Public Sub AddProfile(ByVal ProfNumber As Integer, Optional ByVal SupressMsgs As Boolean = False)
        Dim SplitBuffer As String() 'Fields from the profiler file
        ' Needs at least 7 "~"-separated fields, or the index reads below throw.
        SplitBuffer = Split(frmProfiles.ProfileData.GetProfileName(ProfNumber, True, False), "~")

        Dim _ProfName As String = SplitBuffer(0) 'Profile Name
        Dim _ProfNo As String = SplitBuffer(4)
        Dim _ProfAirTemp As String = SplitBuffer(5) 'Heater Temp
        Dim _ProfDate As String 'Profile Date
        Dim greenWeight As String
        Dim _ProfBeanTemp As String = SplitBuffer(2) 'Start Temp
        greenWeight = SplitBuffer(3)
        Dim _CropNo As String = SplitBuffer(6)
        _ProfDate = SplitBuffer(1)


        'Warn about adding dup profiles
        If LstProfiles.Items.Count > 0 Then 'Add warning for duplicates
            For i As Integer = 0 To LstProfiles.Items.Count - 1
                ' SubItems(2) holds the profile name. Subitem 0 is the number and 1 is the date.
                If LstProfiles.Items(i).SubItems(2).Text = _ProfName Then
                    If SupressMsgs = True Then : Exit Sub : End If 'Supress messagebox
                    MsgBox("Profile of this name has already been added" & vbCrLf _
                           & "Please remove that profile if needed and try again.", MsgBoxStyle.Exclamation, "Unable to add profile.")
                    Exit Sub 'Exit
                End If
            Next
        End If

        'Add to list
        lblLoading.Visible = True
        ' Lets the loading label paint before the profile is loaded.
        Me.Invalidate()
        Application.DoEvents()

        Dim NewItem As ListViewItem = LstProfiles.Items.Add(ProfNumber)
        NewItem.SubItems.Add(_ProfDate & " - ")
        NewItem.SubItems.Add(_ProfName) 'profile name
        NewItem.SubItems.Add(_ProfNo)
        NewItem.SubItems.Add(_ProfBeanTemp & " C")
        NewItem.SubItems.Add(frmMain.Func.Deg(_ProfAirTemp, True, False, 2, False))
        NewItem.SubItems.Add(greenWeight) 'green weight

        NewItem.SubItems.Add(_CropNo)
        NewItem.SubItems.Add("")
        NewItem.SubItems.Add("")
        'Add profile data and display it in the Grid:
        LocalSet = ProfileData.LoadProfile(ProfNumber)
        Dim RoastLen As Integer = frmProfiles.Func.TimeToInt("00:" & _ProfNo) 'Length in seconds
        FixBuffer(RoastLen)

        'Add to graph
        AddProfileGraph(_ProfName, ProfNumber)
    End Sub

    Private Sub FixBuffer(ByVal CurrentLen As Integer, Optional ByVal EndofProfile As Boolean = False)
        'Define other data points at this length
        Dim ActualLen As Integer 'Len for this roast

        ' This is the last row index, not the count. Tables(1) is read by the same indexes, so it
        ' must have at least as many rows.
        ActualLen = LocalSet.Tables(0).Rows.Count - 1 'Find shortest profile length

        'Create new buffer table for graph
        Dim ProfileBuffer As New DataTable(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290))
        Dim ProfileBuffer2 As New DataTable(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890))
        ProfileBuffer.Columns.Add("Column0")
        ProfileBuffer2.Columns.Add("Column0") 'Time
        ProfileBuffer2.Columns.Add("Column1") 'Temp
        ProfileBuffer2.Columns.Add("Column2")
        ProfileBuffer2.Columns.Add("Column3")
        ProfileBuffer2.Columns.Add("Column4")
        ProfileBuffer2.Columns.Add("Column5")
        ProfileBuffer2.Columns.Add("Column6")
        ProfileBuffer2.Columns.Add("Column7")
        ProfileBuffer2.Columns.Add("Column8")
        ProfileBuffer2.Columns.Add("Column9")
        ProfileBuffer2.Columns.Add("Column10")
        ProfileBuffer2.Columns.Add("Column11")
        ProfileBuffer2.Columns.Add("Column12")
        ProfileBuffer2.Columns.Add("Column13")
        ProfileBuffer2.Columns.Add("Column14")
        ProfileBuffer2.Columns.Add("Column15")
        ProfileBuffer2.Columns.Add("Column16")

        'Define other data points at this length
        Dim Column0 As String 'Time in secs
        Dim Column1 As String 'kw
        Dim Column2 As String
        Dim Column3 As String
        Dim Column4 As String
        Dim Column5 As String
        Dim Column6 As String
        Dim Column7 As String
        Dim Column8 As String
        Dim Column9 As String
        Dim Column10 As String
        Dim Column11 As String
        Dim Column12 As String
        Dim Column13 As String
        Dim Column14 As String
        Dim Column15 As String
        Dim Column16 As String
        Dim Column17 As String

        'Buffer to a set len
        Dim BufferLen As Integer = Abs(CurrentLen - ActualLen)

        If CurrentLen > ActualLen Then

            Dim lLen As Integer
            Dim OutaCast As Integer = 0

            For i As Integer = 1 To BufferLen
                ' Each block reads the source rows from Ceiling((i - 1) * ActualLen / BufferLen) up to
                ' Ceiling(i * ActualLen / BufferLen), so the blocks cover rows 0 to ActualLen - 1 once
                ' each. Example: 101 rows (ActualLen 100) and CurrentLen 120 give a gap of 20, so 20
                ' blocks of 5 rows plus one repeat each, 120 rows in all.
                lLen = Ceiling(i * ActualLen / BufferLen) 'End of the source rows for this block
                OutaCast = Ceiling((i - 1) * ActualLen / BufferLen) 'First source row of this block

                While OutaCast < lLen
                    ' This is the source row over 60. Integer / gives a Double in VB, so 90 becomes
                    ' "1.5".
                    Column0 = OutaCast / 60
                    ' OutaCast is the source row read for this output row.
                    Column1 = LocalSet.Tables(1).Rows(OutaCast).Item(0).ToString
                    Column2 = LocalSet.Tables(1).Rows(OutaCast).Item(1).ToString
                    Column3 = LocalSet.Tables(1).Rows(OutaCast).Item(2).ToString
                    Column4 = LocalSet.Tables(1).Rows(OutaCast).Item(3).ToString
                    ' Item(4) to Item(6) are read into Column7, Column6 and Column5, and Rows.Add
                    ' lists them back as Column7, Column6, Column5, so source items 0-16 keep
                    ' their order in output Column0-16.
                    Column6 = LocalSet.Tables(1).Rows(OutaCast).Item(5).ToString
                    Column7 = LocalSet.Tables(1).Rows(OutaCast).Item(4).ToString
                    Column5 = LocalSet.Tables(1).Rows(OutaCast).Item(6).ToString
                    Column8 = LocalSet.Tables(1).Rows(OutaCast).Item(7).ToString
                    Column9 = LocalSet.Tables(1).Rows(OutaCast).Item(8).ToString
                    Column10 = LocalSet.Tables(1).Rows(OutaCast).Item(9).ToString
                    Column11 = LocalSet.Tables(1).Rows(OutaCast).Item(10).ToString
                    Column12 = LocalSet.Tables(1).Rows(OutaCast).Item(11).ToString
                    Column13 = LocalSet.Tables(1).Rows(OutaCast).Item(12).ToString
                    Column14 = LocalSet.Tables(1).Rows(OutaCast).Item(13).ToString
                    Column15 = LocalSet.Tables(1).Rows(OutaCast).Item(14).ToString
                    Column16 = LocalSet.Tables(1).Rows(OutaCast).Item(15).ToString
                    Column17 = LocalSet.Tables(1).Rows(OutaCast).Item(16).ToString
                    ProfileBuffer.Rows.Add(Column0)

                    ProfileBuffer2.Rows.Add(Column1, Column2, Column3, Column4, Column7, Column6, Column5, Column8, Column9, Column10, Column11, Column12, Column13, Column14, Column15, Column16, Column17)
                    OutaCast += 1
                End While
                ' Repeats the last row of the block once. This is what stretches the data by one
                ' row per block.
                ProfileBuffer.Rows.Add(Column0)
                ProfileBuffer2.Rows.Add(Column1, Column2, Column3, Column4, Column7, Column6, Column5, Column8, Column9, Column10, Column11, Column12, Column13, Column14, Column15, Column16, Column17)

            Next

            ' LocalSet must hold tables named "Chart" and "Values". Tables.Remove throws if either
            ' is missing.
            LocalSet.Tables.Remove(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290))
            LocalSet.Tables.Add(ProfileBuffer)

            LocalSet.Tables.Remove(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890))
            LocalSet.Tables.Add(ProfileBuffer2)

        ElseIf CurrentLen < ActualLen Then

            Try
                ' This deletes BufferLen + 1 rows from the end. Example: 101 rows (ActualLen 100)
                ' and CurrentLen 90 delete rows 100 down to 90 and leave 90.
                For i As Integer = 0 To BufferLen
                    LocalSet.Tables(0).Rows.Item(ActualLen - i).Delete() 'Delete the extra rows
                    LocalSet.Tables(1).Rows.Item(ActualLen - i).Delete() 'Delete the extra rows
                Next
            Catch ex As Exception
                ' Rows deleted before the failure stay deleted.
                MsgBox("Error in preparing data for chart." & vbCrLf & "Chart may not be accurate.", MsgBoxStyle.Exclamation, "Data Error")
                Exit Sub
            End Try


        End If
    End Sub

End Class
