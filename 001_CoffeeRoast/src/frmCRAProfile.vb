''' <summary>
''' Shows the signed-in account's subscriptions and contact details, sharing login state through
''' frmMain's Userval and Passval. On load it makes sure a user name exists and modules load,
''' prompting sign-in and retrying once, then fills the list from the local settings.crd file.
''' Contact fields are filled on request from the personal-info table. Sign-out wipes the saved
''' credentials, the feature flags and that file.
''' </summary>
Public Class frmCRAProfile

    Private Sub lblVisitCRA1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblVisitCRA1.LinkClicked

        ' Opens the subscriptions page with the system's default handler for that address.
        System.Diagnostics.Process.Start("www.product-portal.example/subscriptions.php")

    End Sub

    Private Sub frmCRAProfile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Refresh_Subscriptions()
    End Sub

    Private Sub Refresh_Subscriptions()
        Dim X As Integer
        Dim loaded As Boolean = True

        lstSubscriptions.Items.Clear()

        Dim frmSignin As New frmSignin

        frmSignin.Showfeatures = False

        ' With no user name held, the sign-in dialog runs first so that LoadModules below has
        ' credentials to try.
        If frmMain.Userval = "" Then
            frmSignin.ShowDialog()
        End If

        ' A first failure gets one more sign-in prompt and one retry, which passes True as the
        ' third argument; a second failure leaves the list empty.
        If frmMain.LoadModules(frmMain.Userval, frmMain.Passval, False) = False Then

            frmSignin.ShowDialog()

            If frmMain.LoadModules(frmMain.Userval, frmMain.Passval, True) = False Then

                loaded = False

                ' The message and close happen only when a user name is set, so an empty name
                ' after sign-in ends quietly with an empty list.
                If Not frmMain.Userval = "" Then

                    MsgBox("The available modules and subscriptions could not be loaded. Please try again later.", MsgBoxStyle.Exclamation, "Exception Occured")

                    Me.Close()

                End If

            End If

        End If

        If loaded Then

            Dim myval As New frmMain.Validation

            Dim listSub As List(Of ListViewItem)

            ' Subscriptions are read from settings.crd beside the executable, not from the module
            ' load above.
            listSub = myval.SubscriptionData(Application.StartupPath & "\settings.crd")

            If listSub.Count > 0 Then
                For X = 0 To listSub.Count - 1
                    lstSubscriptions.Items.Add(listSub(X))
                Next
            End If

        End If

        ' The sign-in form is disposed on every path, whether or not it was shown.
        frmSignin.Dispose()

    End Sub

    Private Sub Update_Contact() Handles cmdUpdateDetails.Click
        Try
            Dim objval As New frmMain.Validation
            Dim objDT As New DataTable

            ' Only the first row is read, with columns in a fixed order from 0 to 7; any failure,
            ' such as an empty table, is swallowed and leaves the fields set so far.
            objDT = objval.LoadPersonalInfo(frmMain.Userval, frmMain.Passval)

            txtFullName.Text = objDT.Rows(0).Item(0)
            txtPhone.Text = objDT.Rows(0).Item(1)
            txtFax.Text = objDT.Rows(0).Item(2)
            txtEmail.Text = objDT.Rows(0).Item(3)
            txtAddress.Text = objDT.Rows(0).Item(4)
            txtprovince.Text = objDT.Rows(0).Item(5)
            cmbCountry.SelectedIndex = FindListIndex(objDT.Rows(0).Item(6))
            txtCompany.Text = objDT.Rows(0).Item(7)

        Catch ex As Exception

        End Try
    End Sub

    Private Function FindListIndex(ByVal tval As String) As Integer
        Dim X As Integer

        For X = 0 To cmbCountry.Items.Count - 1
            ' Both the list item and tval are lower-cased before comparing; no match selects the
            ' first country.
            If LCase(cmbCountry.Items(X).ToString) = LCase(tval) Then
                Return X
            End If
        Next

        Return 0

    End Function

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        Me.Close()

    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click

        ' Clears and persists the saved credentials and auto sign-in, then the in-memory copies
        ' and three feature flags, so the next refresh must prompt again.
        My.Settings.userval = ""
        My.Settings.passval = ""
        My.Settings.autosignin = False
        My.Settings.Save()

        frmMain.Userval = ""
        frmMain.Passval = ""
        frmMain.proSweet = False
        frmMain.LabSweet = False
        frmMain.InventorySweet = False

        Dim delName As String = Application.StartupPath & "\settings.crd"

        ' This removes the file the subscription list is read from; File.Delete raises no error if
        ' the file is already gone.
        System.IO.File.Delete(delName)

    End Sub

    Private Sub cmdPWReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPWReset.Click
        frmChangePW.ShowDialog()
    End Sub
End Class
