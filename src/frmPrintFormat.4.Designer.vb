Partial Class frmPrintFormat
    Inherits System.Windows.Forms.Form

End Class
