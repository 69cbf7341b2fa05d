Public Class frmTfzEdit
    Inherits System.Windows.Forms.Form

End Class
