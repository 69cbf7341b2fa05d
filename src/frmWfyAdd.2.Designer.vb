Partial Class frmwfyAdd
    Inherits System.Windows.Forms.Form

End Class
