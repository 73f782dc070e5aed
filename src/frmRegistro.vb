' SKELETON placeholder, to be replaced
Public Class frmRegistro
    Inherits System.Windows.Forms.Form
    
End Class
