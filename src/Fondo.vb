' SKELETON placeholder, to be replaced
Public Class Fondo
    Inherits System.Windows.Forms.Form
    
End Class
