Imports Coffee_Roast

Public Class DSMainTests
    ' The export's one row: the profile's 48 values, the cupping grid column by column (columns
    ' 1 to 13, rows 0 to 9), then the four deviation durations, added by position as frmExport does.
    <Fact>
    Public Sub ExportRowReadsBackByName()
        ' Every value is a distinct string naming its own position, so each read below shows which
        ' position a column name is bound to.
        Dim values As New List(Of Object)
        For i = 0 To 47
            values.Add("p" & i)
        Next
        For c = 1 To 13
            For r = 0 To 9
                values.Add("r" & r & "c" & c)
            Next
        Next
        values.AddRange({"d1", "d2", "d3", "d4"})
        Dim ds1 As DSMain = New DSMain
        ' Adding an array fills the columns in schema order: 48 profile values, then 13 × 10 = 130
        ' grid cells, then 4 durations, 182 in all.
        ds1.Tables("ProfileRow").Rows.Add(values.ToArray())

        Dim row As DataRow = ds1.Tables(0).Rows(0)
        Assert.Equal("ProfileRow", ds1.Tables(0).TableName)
        Assert.Equal("p0", row("ProfileID"))
        Assert.Equal("p1", row("ProfileName"))
        Assert.Equal("p47", row("BlendCupScore"))
        Assert.Equal("r0c1", row("Blend1"))
        ' Worked position: r6c4 was added at 48 + (4 − 1) × 10 + 6 = 84, so ESTE7 is the column at
        ' that position.
        Assert.Equal("r6c4", row("ESTE7"))
        Assert.Equal("r8c10", row("M9"))
        Assert.Equal("r9c13", row("RCS10"))
        Assert.Equal("d4", row("DT2RoastD"))
        ' The typed row's BatchSize property reads the fourth value, index 3.
        Assert.Equal("p3", CType(row, DSMain.DTMainRow).BatchSize)
    End Sub

    <Fact>
    Public Sub NullTypedReadThrowsStrongTyping()
        Dim ds1 As DSMain = New DSMain
        ' Only the first column receives a value here, so every other field of the row holds
        ' DBNull.
        Dim row = CType(ds1.Tables("ProfileRow").Rows.Add("7"), DSMain.DTMainRow)
        Assert.Equal("7", row.ProfileID)
        ' Reading a DBNull field through its typed property fails the cast, and that
        ' InvalidCastException comes back wrapped as the inner exception.
        Dim e = Assert.Throws(Of StrongTypingException)(Function() row.ProfileName)
        Assert.IsType(Of InvalidCastException)(e.InnerException)
    End Sub
End Class
