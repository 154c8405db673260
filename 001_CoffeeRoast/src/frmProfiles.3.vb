' Fills the two profile combo boxes from 200 numbered profile slots and plots per-cup roast values
' onto the two charts. LoadProfileNames gives cmbProfiles one entry per slot and cmbCompare one
' per used slot, keeping CompareSlots in step with cmbCompare. AddNewCup walks the rows of the
' "Cupping" table and adds one point per checked option. Apart from the form controls, the methods
' share no state.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.IO.Ports
Imports System.Convert
Imports System.Math
Imports CProf

Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Written only by LoadProfileNames, in the same order as cmbCompare, so any valid cmbCompare
    ''' index is also valid here.
    ''' </summary>
    Dim CompareSlots As New List(Of Integer)

    Public Sub LoadProfileNames()
        cmbProfiles.Items.Clear()
        cmbCompare.Items.Clear()
        ' CompareSlots maps a cmbCompare index to its slot number, because cmbCompare skips empty
        ' slots. Example: only slots 3 and 7 used gives {3, 7}.
        CompareSlots.Clear()
        lblStatus1.Text = "Laden der Profilnamen..."
        ' Repaints now so the status text shows before the loop blocks the UI thread.
        Refresh()

        ' With one cmbProfiles entry per slot, including empty ones, cmbProfiles index n - 1
        ' always stands for slot n.
        For n = 1 To 200
            ' Name and second field arrive joined by ";;;". Example: "Kenya;;;12" is shown as
            ' "Kenya (12)".
            Dim s() As String = Split(ProfileData.GetProfileName(n, False, False), ";;;")
            Dim ProfName As String = s(0)
            ' An empty name marks an unused slot, and s(1) is read only when the name is not
            ' empty.
            If s(0) = "" Then
                cmbProfiles.Items.Add(My.Resources.str55007)
            Else
                cmbProfiles.Items.Add(ProfName + " (" + s(1) + ")")

                cmbCompare.Items.Add(ProfName + " (" + s(1) + ")")
                CompareSlots.Add(n)

            End If
        Next
        lblStatus1.Text = "Bereit"
    End Sub

    Sub AddNewCup()

        ' This is the last row index, so an empty table gives -1 and the loop does not run.
        Dim CupCnt As Integer = Profdata.Tables("Cupping").Rows.Count - 1
        For A As Integer = 0 To CupCnt
            ' Column 0 of the cupping row is the X value of every point added below, and CType
            ' throws if it is not numeric text.
            Dim Cupno = Profdata.Tables("Cupping").Rows(A).Item(0).ToString
            ' Values come from the "Roastdata" row at the same index as the cupping row.
            Dim Bean = Profdata.Tables("Roastdata").Rows(A).Item(0).ToString
            Dim Drum = Profdata.Tables("Roastdata").Rows(A).Item(1).ToString
            Dim Exht = Profdata.Tables("Roastdata").Rows(A).Item(2).ToString
            Dim Flue = Profdata.Tables("Roastdata").Rows(A).Item(3).ToString
            Dim Gas = Profdata.Tables("Roastdata").Rows(A).Item(4).ToString
            Dim Fan = Profdata.Tables("Roastdata").Rows(A).Item(5).ToString
            Dim Drew = Profdata.Tables("Roastdata").Rows(A).Item(6).ToString
            Dim Mois = Profdata.Tables("Roastdata").Rows(A).Item(7).ToString
            Dim CPM As String
            If Profdata.Tables("Roastdata").Rows(A).Item(8).ToString = "" Then CPM = CPMDefVal
            If Profdata.Tables("Roastdata").Rows(A).Item(9).ToString = "" Then CPM = CPMDefVal
            If Profdata.Tables("Roastdata").Rows(A).Item(10).ToString = "" Then CPM = CPMDefVal
            If Profdata.Tables("Roastdata").Rows(A).Item(11).ToString = "" Then CPM = CPMDefVal
            If Profdata.Tables("Roastdata").Rows(A).Item(12).ToString = "" Then CPM = CPMDefVal
            If Profdata.Tables("Roastdata").Rows(A).Item(13).ToString = "" Then CPM = CPMDefVal
            If Profdata.Tables("Roastdata").Rows(A).Item(14).ToString = "" Then CPM = CPMDefVal
            If Profdata.Tables("Roastdata").Rows(A).Item(15).ToString = "" Then CPM = CPMDefVal
            Dim Cupp = Profdata.Tables("Roastdata").Rows(A).Item(16).ToString

            ' Temperatures go through Func.Deg before they reach Graph.
            If opBean.Checked Then Graph.Series("Bean").Points.AddXY(CType(Cupno, Double), Func.Deg(CType(Bean, Double), False, False, 2, False))
            If opDrum.Checked Then Graph.Series("Drum").Points.AddXY(CType(Cupno, Double), Func.Deg(CType(Drum, Double), False, False, 2, False))
            If opExht.Checked Then Graph.Series("Exht").Points.AddXY(CType(Cupno, Double), Func.Deg(CType(Exht, Double), False, False, 2, False))
            If opFlue.Checked Then Graph.Series("Flue").Points.AddXY(CType(Cupno, Double), Func.Deg(CType(Flue, Double), False, False, 2, False))
            ' Gas and fan values are plotted unconverted on GraphP.
            If opGas.Checked Then GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)).Points.AddXY(CType(Cupno, Double), CType(Gas, Double))
            If opFan.Checked Then GraphP.Series(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)).Points.AddXY(CType(Cupno, Double), CType(Fan, Double))

        Next

    End Sub

End Class
