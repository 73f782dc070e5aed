' SKELETON placeholder, to be replaced
Public Class frmEmpresa
    Inherits System.Windows.Forms.Form
    Public Shared idEmpresa As Integer
End Class
