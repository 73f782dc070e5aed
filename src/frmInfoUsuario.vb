' SKELETON placeholder, to be replaced
Public Class frmInfoUsuario
    Inherits System.Windows.Forms.Form
    Public Shared nuevo As Boolean
    Public Shared idUsuario As Integer
End Class
