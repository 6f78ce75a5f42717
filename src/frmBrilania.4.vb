Partial Public Class frmBrilania
    Inherits System.Windows.Forms.Form

End Class
