Public Class frmCg
    Inherits System.Windows.Forms.Form

End Class
