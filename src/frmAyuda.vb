' SKELETON placeholder, to be replaced
Public Class frmAyuda
    Inherits System.Windows.Forms.Form
    
End Class
