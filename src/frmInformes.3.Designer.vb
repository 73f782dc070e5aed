Partial Public Class frmInformes
    Inherits System.Windows.Forms.Form

End Class
