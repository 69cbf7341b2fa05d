Partial Public Class frmWfyEdit
    Inherits System.Windows.Forms.Form

End Class
