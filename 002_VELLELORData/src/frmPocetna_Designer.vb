Partial Class frmPocetna
    Inherits System.Windows.Forms.Form

End Class
