Partial Public Class frmTfzAdd
    Inherits System.Windows.Forms.Form

End Class
