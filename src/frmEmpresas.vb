' SKELETON placeholder, to be replaced
Public Class frmEmpresas
    Inherits System.Windows.Forms.Form
    Public Shared procedencia As String
End Class
