' SKELETON placeholder, to be replaced
Public Class frmHerramientas
    Inherits System.Windows.Forms.Form
    
End Class
