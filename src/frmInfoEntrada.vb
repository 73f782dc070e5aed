' SKELETON placeholder, to be replaced
Public Class frmInfoEntrada
    Inherits System.Windows.Forms.Form
    Public Shared nuevo As Boolean
    Public Shared procedencia As String
End Class
