''' <summary>
''' Shows the product list with a text filter, shows or hides each action according to the current
''' user's permissions, and opens the product detail form or the list report. cargarForm loads the
''' list when the form opens and again after a deletion, and filtrar narrows it on each keystroke.
''' Both methods fill two grids at once: this form's dgvArticulos and the report form's
''' dgvProductos. The report therefore prints exactly the rows seen here. Every action that leaves
''' the form sets the target form's MdiParent to frmPrincipal, closes this form and then shows the
''' target.
''' </summary>
Public Class frmArticulos

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Sub cargarForm()
        Try
            ' The report grid is loaded at the same moment so it stays in step with this grid. Any
            ' exception anywhere in this method is caught and discarded, so the form still opens,
            ' possibly with an empty or partly set up list.
            Conexion.listaProductos(dgvArticulos)
            Conexion.listaProductos(frmInformeListadoArticulos.dgvProductos)

            txtFiltro.Focus()

            If Permisos.crearArticulo = True Then
                btnNuevo.Visible = True
                lblNuevo.Visible = True
                ntsNuevo.Enabled = True
            Else
                ntsNuevo.Enabled = False
                btnNuevo.Visible = False
                lblNuevo.Visible = False
            End If

            ' An empty grid hides edit, delete and print whatever the permissions, because those
            ' actions read the current row. With rows present, each action follows its own
            ' permission flag. The button and its label are hidden together, and the matching
            ' toolstrip item is disabled.
            If dgvArticulos.Rows.Count = 0 Then
                ntsImprimir.Enabled = False
                btnImprimir.Visible = False
                lblImprimir.Visible = False
                btnDetalles.Visible = False
                lblDetalles.Visible = False
                btnEliminar.Visible = False
                lblEliminar.Visible = False
                ntsDetalles.Enabled = False
                ntsEliminar.Enabled = False
            Else
                If Permisos.editarArticulo = True Then
                    btnDetalles.Visible = True
                    lblDetalles.Visible = True
                    ntsDetalles.Enabled = True
                Else
                    ntsDetalles.Enabled = False
                    btnDetalles.Visible = False
                    lblDetalles.Visible = False
                End If

                If Permisos.eliminarArticulo = True Then
                    btnEliminar.Visible = True
                    lblEliminar.Visible = True
                    ntsEliminar.Enabled = True
                Else
                    ntsEliminar.Enabled = False
                    btnEliminar.Visible = False
                    lblEliminar.Visible = False
                End If

                If Permisos.imprimirArticulos = True Then
                    btnImprimir.Visible = True
                    lblImprimir.Visible = True
                    ntsImprimir.Enabled = True
                Else
                    ntsImprimir.Enabled = False
                    btnImprimir.Visible = False
                    lblImprimir.Visible = False
                End If
            End If

            ' The row count is shown as text, for example 0 after a filter that matches nothing.
            lblInfo.Text = dgvArticulos.Rows.Count
            ' Restores the filter column the user last chose, which ComboBox1_SelectedIndexChanged
            ' stored in Usuario.filtro.
            ComboBox1.SelectedIndex = Usuario.filtro

            ' Reapplies a filter that is already typed in, so the grids do not show the unfiltered
            ' list while the box has text.
            If txtFiltro.Text <> "" Then
                filtrar()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmArticulos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cargarForm()

    End Sub

    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged

        filtrar()

    End Sub

    Sub filtrar()

        ' ComboBox1.Text picks the column to search and txtFiltro.Text the value. The same filter
        ' goes to the report grid so printing matches the screen.
        Conexion.FiltrarProductos(dgvArticulos, ComboBox1.Text, txtFiltro.Text)
        Conexion.FiltrarProductos(frmInformeListadoArticulos.dgvProductos, ComboBox1.Text, txtFiltro.Text)

        ' Repeats cargarForm's visibility rules, because a filter can shrink the grid to zero rows
        ' or bring rows back.
        If dgvArticulos.Rows.Count = 0 Then
            ntsImprimir.Enabled = False
            btnImprimir.Visible = False
            lblImprimir.Visible = False
            btnDetalles.Visible = False
            lblDetalles.Visible = False
            btnEliminar.Visible = False
            lblEliminar.Visible = False
            ntsDetalles.Enabled = False
            ntsEliminar.Enabled = False
        Else
            If Permisos.editarArticulo = True Then
                btnDetalles.Visible = True
                lblDetalles.Visible = True
                ntsDetalles.Enabled = True
            Else
                ntsDetalles.Enabled = False
                btnDetalles.Visible = False
                lblDetalles.Visible = False
            End If

            If Permisos.eliminarArticulo = True Then
                btnEliminar.Visible = True
                lblEliminar.Visible = True
                ntsEliminar.Enabled = True
            Else
                ntsEliminar.Enabled = False
                btnEliminar.Visible = False
                lblEliminar.Visible = False
            End If

            If Permisos.imprimirArticulos = True Then
                btnImprimir.Visible = True
                lblImprimir.Visible = True
                ntsImprimir.Enabled = True
            Else
                ntsImprimir.Enabled = False
                btnImprimir.Visible = False
                lblImprimir.Visible = False
            End If

        End If

        lblInfo.Text = dgvArticulos.Rows.Count

    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click

        ' nuevo = True tells frmInfoArticulo to open empty for a new product, so no idProducto is
        ' set.
        frmInfoArticulo.nuevo = True

        frmInfoArticulo.MdiParent = frmPrincipal
        Me.Close()
        frmInfoArticulo.Show()

    End Sub

    Private Sub btnDetalles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetalles.Click

        frmInfoArticulo.nuevo = False
        ' Column 0 of the current row holds the product id. This handler is reachable only while
        ' btnDetalles is visible, which cargarForm and filtrar allow only when the grid has rows.
        frmInfoArticulo.idProducto = dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value

        frmInfoArticulo.MdiParent = frmPrincipal
        Me.Close()
        frmInfoArticulo.Show()

    End Sub

    Private Sub dgvArticulos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvArticulos.DoubleClick
        ' The grid can be double-clicked whether or not the buttons are visible, so the empty-grid
        ' and edit-permission checks are repeated here.
        If dgvArticulos.Rows.Count <> 0 And Permisos.editarArticulo = True Then
            frmInfoArticulo.nuevo = False
            frmInfoArticulo.idProducto = dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value

            frmInfoArticulo.MdiParent = frmPrincipal
            Me.BeginInvoke(New MethodInvoker(AddressOf Close)) ' closed once the grid has finished its double-click
            frmInfoArticulo.Show()
        End If
    End Sub

    Private Sub ntsDetalles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsDetalles.Click
        frmInfoArticulo.nuevo = False
        ' Same path as btnDetalles_Click. The toolstrip item is disabled under the same conditions
        ' the button is hidden.
        frmInfoArticulo.idProducto = dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value

        frmInfoArticulo.MdiParent = frmPrincipal
        Me.Close()
        frmInfoArticulo.Show()
    End Sub

    Private Sub ntsNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsNuevo.Click
        frmInfoArticulo.nuevo = True

        frmInfoArticulo.MdiParent = frmPrincipal
        Me.Close()
        frmInfoArticulo.Show()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' Only Yes deletes. No and Cancel both leave everything unchanged.
        If MsgBox("Realmente desea eliminar el articulo?", MsgBoxStyle.YesNoCancel + vbQuestion, Me.Text) = MsgBoxResult.Yes Then
            ' Column 0 is the id passed to the delete call. The confirmation, history entry and
            ' reload happen only when that call returns True.
            If Conexion.eliminarProducto(dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value) Then
                MsgBox("Articulo eliminado correctamente", MsgBoxStyle.Information, Me.Text)
                ' The name is read from column 2 of the current row before cargarForm reloads the
                ' grid. Moving this after the reload would record a different row or fail.
                Conexion.insertarhistorial("Elimino el Articulo (" & dgvArticulos.Item(2, dgvArticulos.CurrentRow.Index).Value & ")")
                cargarForm()
                ' Called only after a successful deletion, never after a failed one.
                frmPrincipal.estadisticas()
            Else
                MsgBox("No se pudo eliminar el Articulo", MsgBoxStyle.Exclamation, Me.Text)
            End If
        End If
    End Sub

    Private Sub ntsEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsEliminar.Click
        If MsgBox("Realmente desea eliminar el articulo?", MsgBoxStyle.YesNoCancel + vbQuestion, Me.Text) = MsgBoxResult.Yes Then
            If Conexion.eliminarProducto(dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value) Then
                MsgBox("Articulo eliminado correctamente", MsgBoxStyle.Information, Me.Text)
                ' Same order as in btnEliminar_Click: the name is read before cargarForm reloads
                ' the grid.
                Conexion.insertarhistorial("Elimino el Articulo (" & dgvArticulos.Item(2, dgvArticulos.CurrentRow.Index).Value & ")")
                cargarForm()
                frmPrincipal.estadisticas()
            Else
                MsgBox("No se pudo eliminar el Articulo", MsgBoxStyle.Exclamation, Me.Text)
            End If
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Changing the column only stores the choice and does not refilter. The new column takes
        ' effect on the next edit of txtFiltro or the next cargarForm.
        Usuario.filtro = ComboBox1.SelectedIndex
    End Sub

    ''' <summary>
    ''' One handler serves both the button and the toolstrip item. The report grid was already
    ''' filled by cargarForm and filtrar, so it is not loaded again here.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click, ntsImprimir.Click
        frmInformeListadoArticulos.MdiParent = frmPrincipal
        Me.Close()
        frmInformeListadoArticulos.Show()
    End Sub
End Class
