Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

End Class
