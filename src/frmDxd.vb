Public Class frmDxd
    Inherits System.Windows.Forms.Form

End Class
