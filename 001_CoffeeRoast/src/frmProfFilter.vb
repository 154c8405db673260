' A dialog that lists stored roast profiles in a ListView, narrows the list by one criterion
' chosen in cmbFilter, and hands the chosen profile back. LoadProfileNames reads each numbered
' profile as a tilde-separated string and asks FilterCriteria whether it passes. The shared IsInit
' flag lets one load skip the filter, and each load resets it. cmbFilter decides both which input
' panel is shown and which field FilterCriteria compares. On confirmation the selection either
' drives frmProfiles directly or is left in ProfNo and ProfNos for the caller, depending on
' Compare and ForComparer.
Imports CFunctions = CDat.CFunctions
Imports ProfileData_V5 = CProf.Profiler

Public Class frmProfFilter

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public ProfileData As New ProfileData_V5
    Public Func As New CFunctions

    ''' <summary>
    ''' These flags pick the target in cmdLoadProfile; when ForComparer is True, Compare is ignored.
    ''' </summary>
    Public Compare As Boolean = False
    Public ForComparer As Boolean = False

    ''' <summary>
    ''' When True, the next LoadProfileNames lists every profile whatever FilterCriteria returns;
    ''' LoadProfileNames sets it back to False when it finishes.
    ''' </summary>
    Private IsInit As Boolean

    ''' <summary>
    ''' ProfNo stays -1 unless a profile was confirmed in ForComparer mode, so the caller can tell a
    ''' plain close from a choice.
    ''' </summary>
    Public ProfNo As Integer = -1
    Public ProfNos As New List(Of Integer)

    ''' <summary>
    ''' Read only by the first load in frmProfFilter_Load; later reloads pass False.
    ''' </summary>
    Public ShowBlank As Boolean = False

    Private Sub frmProfFilter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Show()
        ' Setting index 0 raises cmbFilter_SelectedIndexChanged, which clears txtFilter and shows
        ' the name panel, so the first load filters by an empty name, which every name contains.
        cmbFilter.SelectedIndex = 0

        LoadProfileNames(ShowBlank)

        ' All three filter panels share one spot; cmbFilter_SelectedIndexChanged keeps only one of
        ' them visible.
        pnlValues.Location = pnlProfname.Location
        pnlDate.Location = pnlProfname.Location

        IsInit = True
    End Sub


    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch by scanning profile numbers 1 to 500, so higher numbers are
    ''' never listed; slots returning an empty string add no row.
    ''' </summary>
    Sub LoadProfileNames(Optional ByVal ShowBlanks As Boolean = False)
        Dim Prof As String
        Dim Profname, Profdate, Profvalue, Profrating, Proftemp, ProftempDrop, Profroasttime As String
        Dim i As Integer
        Dim ProfNumber As String

        lblStatus.Text = "updating..."
        LstProfiles.Items.Clear()

        For i = 1 To 500
            Prof = frmProfiles.ProfileData.GetProfileName(i, True, ShowBlanks)

            If Prof = "" Then Continue For

            ' A non-empty string must split into at least seven fields on "~"; fewer would throw
            ' here, as this method has no Try.
            Dim ProfArr() As String = Split(Prof, Chr(126))
            Profname = ProfArr(0)
            Profdate = ProfArr(1)
            Proftemp = ProfArr(2)
            Profrating = ProfArr(4)
            ProftempDrop = ProfArr(5)
            Profroasttime = ProfArr(6)
            Profvalue = ProfArr(3)

            LCase(Profname)

            ' Or evaluates both sides, so FilterCriteria still runs when IsInit already admits the
            ' row.
            If FilterCriteria(Prof) = True Or IsInit = True Then
                ProfNumber = i
                Dim lst As ListViewItem
                lst = LstProfiles.Items.Add(ProfNumber)
                ' The Tag keeps the profile number as an Integer for cmdLoadProfile's combo index,
                ' while ForComparer mode reads the number back from the row text.
                lst.Tag = i
                lst.SubItems.Add(Profvalue & " Gr.")
                lst.SubItems.Add(Profname)
                lst.SubItems.Add(Profdate)
                lst.SubItems.Add(Profrating & "min")
                ' An empty temperature gets an empty cell, so the following values keep their
                ' columns.
                If Proftemp <> "" Then lst.SubItems.Add(frmMain.Func.Deg(CDbl(Proftemp), True, False, 2, False)) Else lst.SubItems.Add("")
                If ProftempDrop <> "" Then lst.SubItems.Add(frmMain.Func.Deg(CDbl(ProftempDrop), True, False, 2, False)) Else lst.SubItems.Add("")
                lst.SubItems.Add(Profroasttime)

                lst = Nothing
            End If


        Next
        IsInit = False
        lblStatus.Text = LstProfiles.Items.Count & " Profiles"
    End Sub

    Private Sub cmdLoadProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadProfile.Click
        If LstProfiles.SelectedItems.Count = 0 Then
            MsgBox("Please select a profile", MsgBoxStyle.Exclamation, "Error: No Profilename selected")
            Exit Sub
        End If

        If ForComparer = False Then

            If Compare = False Then
                ' Combo indices start at 0 and profile numbers at 1, so profile 5 selects index 4;
                ' this relies on the combo holding one entry per number in order.
                frmProfiles.cmbProfiles.SelectedIndex = LstProfiles.SelectedItems(0).Tag - 1
                frmProfiles.LoadLocalProfile(-7)
            Else
                frmProfiles.cmbCompare.SelectedIndex = LstProfiles.SelectedItems(0).Tag - 1
                frmProfiles.LoadCompare()
            End If
        Else
            ' The first selected row becomes ProfNo; the loop below collects every selected row
            ' into ProfNos.
            ProfNo = LstProfiles.SelectedItems(0).Text
            ProfNos.Clear()

            For i As Integer = 0 To LstProfiles.SelectedItems.Count - 1
                ProfNos.Add(LstProfiles.SelectedItems(i).Text)
            Next
        End If
        ' The form closes after every confirmed choice; in ForComparer mode the caller reads
        ' ProfNo and ProfNos afterwards.
        Me.Close()


    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        txtFilter.Text = ""
        ' With IsInit True the reload lists every profile regardless of the active criterion;
        ' passing False hides blank profiles even if ShowBlank was set.
        IsInit = True

        LoadProfileNames(False)
    End Sub

    Private Sub cmdGO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGO.Click
        ' Clearing IsInit makes the reload keep only profiles that pass FilterCriteria.
        IsInit = False
        LoadProfileNames(False)
    End Sub

    Private Sub cmbFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFilter.SelectedIndexChanged
        ' Each index shows its panel and sets the range limits; a NumericUpDown lowers its Value
        ' to a new smaller Maximum, so switching criteria can shrink bounds already entered.
        Select Case cmbFilter.SelectedIndex
            Case 0
                txtFilter.Text = ""
                pnlProfname.Visible = True
                pnlDate.Visible = False
                pnlValues.Visible = False
            Case 1
                lblValue.Text = "Amount"
                lblValuetypeFrom.Text = ""
                lblValuetypeTo.Text = ""

                pnlProfname.Visible = False
                pnlDate.Visible = False
                pnlValues.Visible = True
                numVal1.Maximum = 10
                numVal2.Maximum = 10
            Case 2
                lblValue.Text = "Roasttime"
                lblValuetypeFrom.Text = "min"
                lblValuetypeTo.Text = "min"
                pnlProfname.Visible = False
                pnlDate.Visible = False
                pnlValues.Visible = True
                numVal1.Maximum = 20
                numVal2.Maximum = 20

            Case 3
                lblValue.Text = "Ending temp"
                lblValuetypeFrom.Text = "°C"
                lblValuetypeTo.Text = "°C"
                pnlProfname.Visible = False
                pnlDate.Visible = False
                pnlValues.Visible = True
                numVal1.Maximum = 30
                numVal2.Maximum = 30

            Case 4
                lblValue.Text = "Drop temp"
                lblValuetypeFrom.Text = frmMain.Func.Deg(0, True, True, 2, False)
                lblValuetypeTo.Text = frmMain.Func.Deg(0, True, True, 2, False)

                pnlProfname.Visible = False
                pnlDate.Visible = False
                pnlValues.Visible = True
                Select Case frmMain.tempUnit
                    Case 0
                        numVal1.Maximum = 400
                        numVal2.Maximum = 400
                    Case 1
                        ' The 400 limit becomes 400 * 9 \ 5 + 32 = 752 for unit 1 and 400 + 273 =
                        ' 673 for unit 2; any other tempUnit keeps the previous maximum.
                        numVal1.Maximum = (400 * 9 \ 5) + 32
                        numVal2.Maximum = (400 * 9 \ 5) + 32
                    Case 2
                        numVal1.Maximum = 400 + 273
                        numVal2.Maximum = 400 + 273

                End Select


            Case 5
                lblValue.Text = "Rating"
                lblValuetypeFrom.Text = frmMain.Func.Deg(0, True, True, 2, False)
                lblValuetypeTo.Text = frmMain.Func.Deg(0, True, True, 2, False)

                pnlProfname.Visible = False
                pnlDate.Visible = False
                pnlValues.Visible = True
                ' The unit switch below replaces this 400 for units 0 to 2; it stays only for
                ' other tempUnit values.
                numVal1.Maximum = 400
                numVal2.Maximum = 400
                Select Case frmMain.tempUnit
                    Case 0
                        numVal1.Maximum = 400
                        numVal2.Maximum = 400
                    Case 1
                        numVal1.Maximum = (400 * 9 \ 5) + 32
                        numVal2.Maximum = (400 * 9 \ 5) + 32
                    Case 2
                        numVal1.Maximum = 400 + 273
                        numVal2.Maximum = 400 + 273

                End Select


            Case 6
                pnlProfname.Visible = False
                pnlDate.Visible = True
                pnlValues.Visible = False

        End Select
    End Sub

    ''' <summary>
    ''' Any exception, such as too few fields, a non-numeric value for CInt or an unparsable date,
    ''' falls into the empty Catch and yields False, so that profile is left out rather than
    ''' stopping the load.
    ''' </summary>
    Private Function FilterCriteria(ByVal ProfString As String) As Boolean
        Try
            Dim ProfArr() As String = Split(ProfString, Chr(126))
            Dim Profname As String = ProfArr(0)
            Dim Profdate As String = ProfArr(1)
            ' Local names here differ from LoadProfileNames for the same index (field 2 is
            ' Proftemp there, field 4 Profrating), so go by the index when changing either.
            Dim Profvalue As String = ProfArr(2)
            Dim Proftemp As String = ProfArr(4)
            Dim ProftempDrop As String = ProfArr(5)
            Dim Profroasttime As String = ProfArr(6)
            Dim Profnamet As String = LCase(Profname)
            Dim Profamount As String = ProfArr(3)

            Select Case cmbFilter.SelectedIndex
                Case 0
                    ' Case-insensitive substring match; an empty filter matches every name.
                    If Profnamet.Contains(LCase(txtFilter.Text)) = True Then
                        FilterCriteria = True
                        Exit Function
                    End If
                Case 1
                    ' Ranges are inclusive at both ends, and if numVal1 is above numVal2 nothing
                    ' passes; CInt rounds, so "12.6" counts as 13.
                    Dim val As Integer = CInt(Profamount)
                    If val >= numVal1.Value And val <= numVal2.Value Then
                        FilterCriteria = True
                        Exit Function
                    End If
                Case 2
                    Dim val As Integer = CInt(Proftemp)
                    If val >= numVal1.Value And val <= numVal2.Value Then
                        FilterCriteria = True
                        Exit Function
                    End If

                Case 3
                    ' Only the text before the first "min " is converted, e.g. "12min 30" gives
                    ' 12; a field without "min " is converted whole.
                    Dim val As Integer = CInt(Split(Profdate, "min ")(0))
                    If val >= numVal1.Value And val <= numVal2.Value Then
                        FilterCriteria = True
                        Exit Function
                    End If
                Case 4
                    Dim val As Integer = CInt(Profvalue)
                    If val >= numVal1.Value And val <= numVal2.Value Then
                        FilterCriteria = True
                        Exit Function
                    End If
                Case 5
                    Dim val As Integer = CInt(ProftempDrop)
                    If val >= numVal1.Value And val <= numVal2.Value Then
                        FilterCriteria = True
                        Exit Function
                    End If
                Case 6
                    ' Date.Parse uses the current culture; both comparisons are strict, so a
                    ' profile dated exactly at DTfrom or DTto is excluded, and the pickers' time
                    ' of day counts.
                    Dim ProfDateValue As Date = Date.Parse(Profroasttime)

                    Dim datefrom As Integer = DateTime.Compare(ProfDateValue, DTfrom.Value)
                    Dim dateto As Integer = DateTime.Compare(ProfDateValue, DTto.Value)

                    If datefrom > 0 And dateto < 0 Then
                        FilterCriteria = True
                        Exit Function
                    End If

            End Select
        Catch
        End Try
        ' Reached when the field fell outside the chosen range, the filter index matched no case,
        ' or an exception was caught.
        Return False
    End Function

End Class
