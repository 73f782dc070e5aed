' SKELETON placeholder, to be replaced
Public Class informePresentaciones
    Inherits System.Windows.Forms.Form
    Friend WithEvents dgvProductos As New DataGridView
End Class
