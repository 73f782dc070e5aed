Public Class listadoArticulosInforme
    ''' <summary>
    ''' Set before ShowDialog: "Salidas" or "Entradas" names the article combo of frmInformes that
    ''' receives the chosen article.
    ''' </summary>
    Public Shared procedencia As String

    Private Sub listadoArticulosInforme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The closed dialog is hidden, not disposed, so the filter text of a previous use is cleared.
        txtFiltro.Text = ""
        Conexion.listaProductos(dgvArticulos)
        txtFiltro.Focus()
    End Sub

    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        Conexion.FiltrarProductos(dgvArticulos, "Nombre", txtFiltro.Text)
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click, dgvArticulos.DoubleClick
        If dgvArticulos.CurrentRow Is Nothing Then Exit Sub
        ' Setting SelectedValue hands back both the id and the name the report reads.
        If procedencia = "Salidas" Then
            frmInformes.cbArticulosSalidas.SelectedValue = dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value
        Else
            frmInformes.cbArticulosEntradas.SelectedValue = dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value
        End If
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
