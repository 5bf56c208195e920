Partial Public Class frmKontakti
    Inherits System.Windows.Forms.Form

End Class
