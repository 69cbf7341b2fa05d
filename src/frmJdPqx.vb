Public Class frmJdPqx
    Inherits System.Windows.Forms.Form

End Class
