Namespace Globals
    ''' <summary>
    ''' The running session's forms, as frmEULA reaches them.
    ''' </summary>
    Friend Module Session
        Public ReadOnly Property frmMain As Global.SelriVio.frmMain
            Get
                Return My.Forms.frmMain
            End Get
        End Property
    End Module
End Namespace
