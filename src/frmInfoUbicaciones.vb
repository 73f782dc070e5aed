' SKELETON placeholder, to be replaced
Public Class frmInfoUbicaciones
    Inherits System.Windows.Forms.Form
    Public Shared nuevo As Boolean
    Public Shared idTipo As Integer
    Public Shared nombreTipo As String
End Class
