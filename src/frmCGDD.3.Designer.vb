Partial Class frmCGDD
    Inherits System.Windows.Forms.Form

End Class
