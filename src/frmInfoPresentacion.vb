' SKELETON placeholder, to be replaced
Public Class frmInfoPresentacion
    Inherits System.Windows.Forms.Form
    Public Shared nuevo As Boolean
    Public Shared idTipo As Integer
    Public Shared nombreTipo As String
End Class
