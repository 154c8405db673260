''' <summary>
''' A dialog that collects a load temperature and gas, fan and DSP settings. Start copies the
''' control values into the four public Home fields and closes. Any other close, such as Cancel,
''' sets all four fields to -1. The fields hold -2 until the form has closed.
''' </summary>
Public Class frmHomeBrew

    Private blnStarted As Boolean = False

    ''' <summary>
    ''' HomeLoad is a String, so the -2 here and the load temperature later are stored as text.
    ''' </summary>
    Public HomeLoad As String = -2
    Public HomeGas As Integer = -2
    Public HomeFan As Integer = -2
    Public HomeDSP As Integer = -2

    Private Sub tbFan_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbFan.Scroll
        lblFanFlow.Text = tbFan.Value & My.Resources.Strings.STR_LITRES_PER_MINUTE
    End Sub

    Private Sub tbGas_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbGas.Scroll
        lblGasFlow.Text = tbGas.Value & My.Resources.Strings.STR_LITRES_PER_MINUTE
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        HomeLoad = numLoadTemp.Value
        HomeGas = tbGas.Value
        HomeFan = tbFan.Value
        HomeDSP = tbDSP.Value
        ' This flag must be set before Close, or FormClosing would overwrite the copied values
        ' with -1.
        blnStarted = True
        Me.Close()
    End Sub

    Private Sub frmHomeBrew_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If blnStarted = False Then
            HomeLoad = -1
            HomeGas = -1
            HomeFan = -1
            HomeDSP = -1
        End If
        e.Cancel = False
    End Sub

    Private Sub frmHomeBrew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The DSP slider is usable only when frmMain.proSweet is True.
        If frmMain.proSweet = True Then
            tbDSP.Enabled = True
        Else
            tbDSP.Enabled = False
        End If
    End Sub

    Private Sub tbDSP_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbDSP.Scroll
        lblDSP.Text = Me.tbDSP.Value & My.Resources.Strings.STR_LITRES_PER_MINUTE
    End Sub
End Class
