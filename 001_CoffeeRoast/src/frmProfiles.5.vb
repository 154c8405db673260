' Stretches or trims a stored roast profile so its grid table ends at a target row index. The rows
' come from the main profile data set or, when useCompare is set, from the comparison data set.
' Lengthening rebuilds the time and grid tables with evenly spread duplicated rows and swaps them
' into the data set by name. Shortening deletes trailing rows of both tables in place. The tables
' DataOutput and DataGridOutput must already exist in the chosen data set.
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Reporting.WinForms

Partial Public Class frmProfiles
    Inherits Form

#Region "Profile"

    Private Sub AdjustProfileLength(targetRows As Integer, Optional useCompare As Boolean = False)

        ' vOutputData points at the chosen data set itself, so the table swaps and deletes below
        ' change Profdata or Comparedata directly.
        Dim vOutputData = Profdata

        If useCompare = True Then
            vOutputData = Comparedata
        End If

        Dim DGvar As Integer
        ' DGvar is the last row index, not the count; when targetRows equals it, neither branch
        ' runs and both tables stay as they are.
        DGvar = vOutputData.Tables("DataGridOutput").Rows.Count - 1

        Dim DOStable As DataTable = New DataTable("DataOutput")
        Dim DGOtable As DataTable = New DataTable("DataGridOutput")

        ' The new tables get untyped columns in the same order as the source grid table, because
        ' the rows below are added by position.
        DOStable.Columns.Add("Time")
        DGOtable.Columns.Add("TimeShown")
        DGOtable.Columns.Add("BT")
        DGOtable.Columns.Add("ROR_BT")
        DGOtable.Columns.Add("ET")
        DGOtable.Columns.Add("ROR_ET")
        DGOtable.Columns.Add("Delta_ET_BT")
        DGOtable.Columns.Add("RoR_ET_BT")
        DGOtable.Columns.Add("H_percent")
        DGOtable.Columns.Add("RoR_H")
        DGOtable.Columns.Add("Delta")
        DGOtable.Columns.Add("Delta_power")
        DGOtable.Columns.Add("Drum_percent")
        DGOtable.Columns.Add("RoR_Drum")
        DGOtable.Columns.Add("Fan_percent")
        DGOtable.Columns.Add("RoR_Fan")
        DGOtable.Columns.Add("Delta_Drum_Fan")
        DGOtable.Columns.Add("Event")

        Dim TS, TSShown, BT, ET, HEAT, FAN, DRUM, BTR, ETR, RoR_ET_BT, HEATR, DELTAST, DeltaPower, DRUMR, BLOWER, BLOWERR, DeltaDF, EVENTST As String
        ' DG_Delta is how many rows get duplicated when lengthening, or deleted when shortening.
        Dim DG_Delta = Math.Abs(targetRows - DGvar)


        If targetRows > DGvar Then

            ' Example: last index 99 and target 120 give DG_Delta 21. The source rows
            ' are split into DG_Delta blocks whose ends are rounded up, so every row is copied.
            Dim loop1, loop2 As Integer
            Dim counter = 0
            Dim counter2 = 0
            For loop1 = 1 To DG_Delta

                ' loop2 is the output position where this block ends: the block end in source
                ' rows, rounded up, plus the rows duplicated so far.
                loop2 = (loop1 * vOutputData.Tables("DataGridOutput").Rows.Count + DG_Delta - 1) \ DG_Delta + counter2

                ' counter minus counter2 maps an output step back to a source row, since each
                ' duplicate pushes later source rows one step further out.
                Do While counter < loop2
                    TS = CStr(counter / 60)
                    TSShown = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(0).ToString
                    BT = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(1).ToString
                    ET = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(2).ToString
                    HEAT = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(3).ToString
                    ' Columns 4 and 5 are read into BTR and ETR in swapped order and written back
                    ' in that same order, so each value stays in its original column.
                    ETR = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(5).ToString
                    BTR = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(4).ToString
                    RoR_ET_BT = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(6).ToString
                    DeltaPower = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(7).ToString
                    HEATR = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(8).ToString
                    DELTAST = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(9).ToString
                    DRUM = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(10).ToString
                    DRUMR = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(11).ToString
                    FAN = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(12).ToString
                    BLOWERR = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(13).ToString
                    BLOWER = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(14).ToString
                    DeltaDF = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(15).ToString
                    EVENTST = vOutputData.Tables("DataGridOutput").Rows(counter - counter2)(16).ToString

                    DOStable.Rows.Add(TS)
                    DGOtable.Rows.Add(TSShown, BT, ET, HEAT, BTR, ETR, RoR_ET_BT, DeltaPower, HEATR, DELTAST, DRUM,
                                      DRUMR, FAN, BLOWERR, BLOWER, DeltaDF, EVENTST)

                    counter = counter + 1
                Loop

                ' The block's last row is added a second time, and this duplicate is what
                ' stretches the profile. Example: 100 source rows plus 21 duplicates give 121
                ' rows, whose last index equals the target of 120.
                DOStable.Rows.Add(TS)

                DGOtable.Rows.Add(TSShown, BT, ET, HEAT, BTR, ETR, RoR_ET_BT, DeltaPower, HEATR, DELTAST, DRUM,
                                      DRUMR, FAN, BLOWERR, BLOWER, DeltaDF, EVENTST)
                counter2 = counter2 + 1
                ' Moving one past loop2 balances the counter2 increment, so the next block starts
                ' at the next unread source row.
                counter = loop2 + 1
            Next
            ' Replacing the table by name drops any other columns the old DataOutput had, which
            ' leaves only Time.
            vOutputData.Tables.Remove("DataOutput")
            vOutputData.Tables.Add(DOStable)

            vOutputData.Tables.Remove("DataGridOutput")
            vOutputData.Tables.Add(DGOtable)

        ElseIf targetRows < DGvar Then

            Try

                ' Rows are deleted from the end, so lower indexes never shift. Example: DGvar 99
                ' and target 95 delete rows 99 down to 96.
                For i = 0 To DG_Delta - 1
                    ' The same index is deleted from the time table and the grid table. Any
                    ' failure, such as a shorter time table, jumps to the message box, and rows
                    ' deleted before it stay deleted.
                    vOutputData.Tables("DataOutput").Rows(DGvar - i).Delete()
                    vOutputData.Tables("DataGridOutput").Rows(DGvar - i).Delete()
                Next

            Catch
                MsgBox("Profile data series error", vbExclamation, "Error")
            End Try
        End If
    End Sub

#End Region

End Class
