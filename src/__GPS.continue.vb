Partial Public Class frmWfzEdit
    Inherits System.Windows.Forms.Form

End Class
