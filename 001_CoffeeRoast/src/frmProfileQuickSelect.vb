''' <summary>
''' Lists profile slots 1 to 500 so the user can pick one, and hands the choice back through ProfID.
''' Loading fills the list from the profile names; OK stores the selected item's slot number and
''' closes. Cancel sets ProfID to -1 before closing, so the caller reads ProfID once the form has
''' closed.
''' </summary>
Public Class frmProfileQuickSelect
    '===========================================================================
    Public ProfID As Integer = -1
    Public ProfileData As New CProf.Profiler
    ''' <summary>
    ''' Read only when a slot's name is empty; such slots are otherwise listed as "EMPTY SLOT".
    ''' </summary>
    Public HideEmpties As Boolean = False   'Set to True if Empty Slots are NOT to be shown in the list...
    '===========================================================================
    Public Sub LoadProfileNames(Optional ByVal ShowBlanks As Boolean = False)
        '=======================================================================
        Dim ProfName As String
        '=======================================================================
        lstProfiles.Items.Clear()
        '
        For ProfID As Integer = 1 To 500
            ' Names come from the ProfileData of frmProfiles, not from this form's own ProfileData
            ' field; an empty string marks an empty slot.
            ProfName = frmProfiles.ProfileData.GetProfileName(ProfID, True, ShowBlanks)
            If ProfName <> "" Then
                Dim Arr() As String
                ' The name holds "~"-separated fields and needs at least seven, or the indexing
                ' below throws IndexOutOfRangeException.
                Arr = Split(ProfName, Chr(126))
                Dim ProfNamex, ProfAuth, ProfGCat, ProfRCat As String
                ProfNamex = Arr(0)
                ProfAuth = Arr(1)
                ProfGCat = Arr(2)
                ProfRCat = Arr(4)
                Dim ProfRat = Arr(5)
                Dim ProfDat = Arr(6)
                Dim ProfDef = Arr(3)
                '
                Dim ProfNameLC As String = LCase(ProfNamex)
                Dim ProfIDX = CStr(ProfID)
                '
                lstProfiles.Items.Add(ProfNamex).Tag = ProfID
            Else
                ' Empty slots keep their slot number as Tag, so choosing one still returns that
                ' number through ProfID.
                If HideEmpties = False Then lstProfiles.Items.Add("EMPTY SLOT").Tag = ProfID
            End If
        Next
    End Sub
    '
    Private Sub cmdClose_Click(sender As System.Object, e As System.EventArgs) Handles cmdClose.Click
        ProfID = -1
        Me.Close()
    End Sub
    '
    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        If lstProfiles.SelectedItems.Count = 0 Then
            MsgBox("Select a roast-profile to switch to, or click Cancel to return to the main window.", MsgBoxStyle.Exclamation, "Nothing is selected")
            Exit Sub
        End If
        ' Tag was set to the slot number when the list was filled, so ProfID gets the profile's
        ' position, not its list index.
        ProfID = lstProfiles.SelectedItems(0).Tag
        Me.Close()
    End Sub
    '
    Private Sub frmProfileQuickSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Passes no argument, so ShowBlanks is False when names are fetched.
        Call LoadProfileNames()
    End Sub
End Class
