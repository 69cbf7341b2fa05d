Public Class frmtfyEdit
    Inherits System.Windows.Forms.Form

End Class
