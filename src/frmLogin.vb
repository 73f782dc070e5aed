' SKELETON placeholder, to be replaced
Public Class frmLogin
    Inherits System.Windows.Forms.Form
    
End Class
