Imports System.IO
Imports Coffee_Roast.Mv0Poq5Fhbi4s1BCxj

Namespace Global.CProf

    ''' <summary>
    ''' The local roast profiles, one numbered slot per file under ProfilesFolder. A profile is a
    ''' DataSet written as XML with its schema: the time and readings tables (named as their readers look them up), the cupping and
    ''' blend tables, and the details table, one value a row in column 0.
    ''' </summary>
    Public Class Profiler

        Public Structure ExtraData
            Public Acidity As Integer
            Public AfterTaste As Integer
            Public Aroma As Integer
            Public Balance As Integer
            Public Body As Integer
            Public CleanCup As Integer
            Public Fragrance As Integer
            Public Head As Integer
            Public Sweetness As Integer
            Public Flavour As Integer
            Public CupNotes As String
        End Structure

        ''' <summary>The ten advanced stages: used, range, gas, fan and instances to ignore.</summary>
        Public Structure AdvancedData
            Public Use1, Use2, Use3, Use4, Use5, Use6, Use7, Use8, Use9, Use10 As Integer
            Public Min1, Min2, Min3, Min4, Min5, Min6, Min7, Min8, Min9, Min10 As Integer
            Public Max1, Max2, Max3, Max4, Max5, Max6, Max7, Max8, Max9, Max10 As Integer
            Public Gas1, Gas2, Gas3, Gas4, Gas5, Gas6, Gas7, Gas8, Gas9, Gas10 As Integer
            Public Fan1, Fan2, Fan3, Fan4, Fan5, Fan6, Fan7, Fan8, Fan9, Fan10 As Integer
            Public Ignore1, Ignore2, Ignore3, Ignore4, Ignore5, Ignore6, Ignore7, Ignore8, Ignore9, Ignore10 As Integer
        End Structure

        Public ProfilesFolder As String = Application.StartupPath & "\Profiles\"

        ' The profile LoadProfile read last.
        Private Loaded As New DataSet

        ' Row numbers of the details table.
        Private Const RowName As Integer = 0, RowBatch As Integer = 1, RowTime As Integer = 2, RowLoad As Integer = 3, RowDump As Integer = 4
        Private Const RowModified As Integer = 7, RowNotes As Integer = 30, RowExtraCup As Integer = 34

        Private Shared ReadOnly Property DetailsTable() As String
            Get
                Return AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43961)
            End Get
        End Property

        Private Function ProfileFile(ByVal Slot As Integer) As String
            Return Path.Combine(ProfilesFolder.TrimEnd("\"c, "/"c), "Profile" & Slot & ".xml")
        End Function

        Public Function LoadProfile(ByVal Slot As Integer) As DataSet
            Dim ds As New DataSet("ProfileSet")
            ds.ReadXml(ProfileFile(Slot), XmlReadMode.ReadSchema)
            Loaded = ds
            Return ds
        End Function

        ''' <summary>The tables of the profile loaded last.</summary>
        Public ReadOnly Property Tables() As DataTableCollection
            Get
                Return Loaded.Tables
            End Get
        End Property

        Public ReadOnly Property CuppingDT() As DataTable
            Get
                Return Loaded.Tables("CuppingDT")
            End Get
        End Property

        ''' <summary>
        ''' The blend table that the cup window edits and the export report reads: a row for each of
        ''' the ten components, the sensor column, then one column for each of the report's thirteen
        ''' fields. A profile saved before any blend was entered holds it empty and gets the rows here.
        ''' </summary>
        Public ReadOnly Property ProSweetBlendDT() As DataTable
            Get
                Dim t As DataTable = Loaded.Tables("ProSweetBlendDT")
                If t IsNot Nothing AndAlso t.Rows.Count = 0 Then
                    For Each Field As String In New String() {"Blend", "KGS", "CTY", "ESTE", "VTY", "HD", "CERT", "PRO", "SS", "M", "D", "BCS", "RCS"}
                        If Not t.Columns.Contains(Field) Then t.Columns.Add(Field)
                    Next
                    For i As Integer = 1 To 10
                        t.Rows.Add(i)
                    Next
                End If
                Return t
            End Get
        End Property

        Public ReadOnly Property ExtraCupData() As String
            Get
                Dim t As DataTable = Loaded.Tables(DetailsTable)
                If t Is Nothing OrElse t.Rows.Count <= RowExtraCup Then Return ""
                Return t.Rows(RowExtraCup).Item(0).ToString
            End Get
        End Property

        ''' <summary>
        ''' The slot's name for the lists: "" for an empty slot. Short, it is name;;;modified date;
        ''' with Details, the fields name, modified, load temp, batch size, time, dump temp and modified
        ''' joined by "~", the one separator all four lists split on.
        ''' </summary>
        Public Function GetProfileName(ByVal Slot As Integer, ByVal Details As Boolean, ByVal ShowBlanks As Boolean) As String
            If Not File.Exists(ProfileFile(Slot)) Then Return ""
            Dim ds As New DataSet
            ds.ReadXml(ProfileFile(Slot), XmlReadMode.ReadSchema)
            Dim r As DataRowCollection = ds.Tables(DetailsTable).Rows
            If Not Details Then Return r(RowName).Item(0).ToString & ";;;" & r(RowModified).Item(0).ToString
            Return String.Join("~", New String() {r(RowName).Item(0).ToString, r(RowModified).Item(0).ToString, r(RowLoad).Item(0).ToString, _
                r(RowBatch).Item(0).ToString, r(RowTime).Item(0).ToString, r(RowDump).Item(0).ToString, r(RowModified).Item(0).ToString})
        End Function

        ''' <summary>The slot's whole file as text, as it is uploaded.</summary>
        Public Function GetProfileData(ByVal Slot As Integer) As String
            Return File.ReadAllText(ProfileFile(Slot))
        End Function

        ''' <summary>Writes a downloaded profile's text into the slot.</summary>
        Public Sub WriteOverProfile(ByVal Slot As Integer, ByVal Data As String)
            Directory.CreateDirectory(Path.GetDirectoryName(ProfileFile(Slot)))
            File.WriteAllText(ProfileFile(Slot), Data)
        End Sub

        Public Sub DeleteProfile(ByVal Slot As Integer)
            If File.Exists(ProfileFile(Slot)) Then File.Delete(ProfileFile(Slot))
        End Sub

        Private Shared Function CopyTable(ByVal Source As DataTable, ByVal Name As String, Optional ByVal FirstColumn As String = "Column0") As DataTable
            Dim t As DataTable
            If Source Is Nothing Then t = New DataTable Else t = Source.Copy()
            t.TableName = Name
            ' A table with no columns would not be written, so every table keeps one; the blend
            ' table's is the sensor column its grid freezes.
            If t.Columns.Count = 0 Then t.Columns.Add(FirstColumn)
            Return t
        End Function

        ''' <summary>
        ''' Saves the slot: the curve tables of Data (time first, readings second) and the details
        ''' read back by position in rows 0 to 31, then output type, unit and extra cupping data.
        ''' </summary>
        Public Sub UpdateProfile(ByVal Slot As Integer, ByVal Name As String, ByVal BatchSize As Double, ByVal ProfTime As String, ByVal LoadTemp As Integer, ByVal DumpTemp As Integer, _
                                 ByVal Ambient As String, ByVal Humidity As String, ByVal Cup As ExtraData, ByVal Adv As AdvancedData, ByVal Data As DataSet, ByVal Agtron As String, _
                                 ByVal OutputType As Integer, ByVal Rules As String, ByVal TempUnit As Integer, ByVal Cupping As DataTable, ByVal Blend As DataTable, ByVal ExtraCup As String)
            Dim Notes As String = ""
            If Data IsNot Nothing AndAlso Data.Tables.Contains(DetailsTable) AndAlso Data.Tables(DetailsTable).Rows.Count > RowNotes Then
                Notes = Data.Tables(DetailsTable).Rows(RowNotes).Item(0).ToString
            End If

            Dim ds As New DataSet("ProfileSet")
            Dim Source(1) As DataTable
            If Data IsNot Nothing Then
                If Data.Tables.Count > 0 Then Source(0) = Data.Tables(0)
                If Data.Tables.Count > 1 Then Source(1) = Data.Tables(1)
            End If
            ds.Tables.Add(CopyTable(Source(0), AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33290)))
            ds.Tables.Add(CopyTable(Source(1), AnEZfEN2mkjrwJAjOf.chvnEBfCZS(33890)))
            ds.Tables.Add(CopyTable(Cupping, "CuppingDT"))
            ds.Tables.Add(CopyTable(Blend, "ProSweetBlendDT", "Sensor"))

            Dim Sep As String = AnEZfEN2mkjrwJAjOf.chvnEBfCZS(46806)
            Dim Values As New List(Of String) From {Name, BatchSize.ToString, ProfTime, LoadTemp.ToString, DumpTemp.ToString, Ambient, Humidity, DateTime.Now.ToString, _
                Cup.Acidity, Cup.AfterTaste, Cup.Aroma, Cup.Balance, Cup.Body, Cup.CleanCup, Cup.Fragrance, Cup.Head, Cup.Sweetness, Cup.Flavour, Cup.CupNotes}
            For i As Integer = 1 To 10
                Dim Stage As New List(Of String)
                For Each Field As String In New String() {"Use", "Min", "Max", "Gas", "Fan", "Ignore"}
                    Stage.Add(GetType(AdvancedData).GetField(Field & i).GetValue(Adv).ToString)
                Next
                Values.Add(String.Join(Sep, Stage.ToArray))
            Next
            Values.AddRange(New String() {Agtron, Notes, Rules, OutputType.ToString, TempUnit.ToString, ExtraCup})

            Dim Details As New DataTable(DetailsTable)
            Details.Columns.Add("Value")
            For Each v As String In Values
                Details.Rows.Add(If(v, ""))
            Next
            ds.Tables.Add(Details)

            Directory.CreateDirectory(Path.GetDirectoryName(ProfileFile(Slot)))
            ds.WriteXml(ProfileFile(Slot), XmlWriteMode.WriteSchema)
        End Sub

    End Class

End Namespace
