' SKELETON placeholder, to be replaced
Public Class frmSalidas
    Inherits System.Windows.Forms.Form
    
End Class
