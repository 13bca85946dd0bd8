Partial Public Class frmIxvoTix
    Inherits System.Windows.Forms.Form

End Class
