Partial Class frmProfileAdvance
    Inherits System.Windows.Forms.Form

End Class
