''' <summary>
''' Lists storage locations in a grid, narrows them with a text filter, and offers new, detail,
''' delete and print actions. cargarForm and filtrar each fill two grids with the same query, this
''' form's and the one on informeUbicaciones, so the report grid matches the screen. Both then show
''' or hide the action controls from the row count and the Permisos values. The navigation handlers
''' set fields on another form's default instance, close this form and show that form as an MDI
''' child of frmPrincipal.
''' </summary>
Public Class frmUbicaciones

    ''' <summary>
    ''' Full reload, run on Load and after a delete. The new-entry controls depend only on
    ''' permission. The other actions also need at least one row, so an empty grid hides them
    ''' whatever the permissions.
    ''' </summary>
    Public Sub cargarForm()

        Conexion.listaUbicaciones(dgvArticulos)
        Conexion.listaUbicaciones(informeUbicaciones.dgvProductos)

        txtFiltro.Focus()

        ' Only the value -1 grants the action. Any other value hides the button and label and
        ' disables the menu item.
        If Permisos.crearUbicacion = -1 Then
            btnNuevo.Visible = True
            lblNuevo.Visible = True
            ntsNuevo.Enabled = True
        Else
            ntsNuevo.Enabled = False
            btnNuevo.Visible = False
            lblNuevo.Visible = False
        End If

        If dgvArticulos.Rows.Count = 0 Then
            btnEliminar.Visible = False
            lblEliminar.Visible = False
            lblDetalles.Visible = False
            btnDetalles.Visible = False
            ntsDetalles.Enabled = False
            ntsImprimir.Enabled = False
            ntsEliminar.Enabled = False
            btnImprimir.Visible = False
            lblImprimir.Visible = False
        Else
            If Permisos.editarUbicacion = -1 Then
                btnDetalles.Visible = True
                lblDetalles.Visible = True
                ntsDetalles.Enabled = True
            Else
                ntsDetalles.Enabled = False
                btnDetalles.Visible = False
                lblDetalles.Visible = False
            End If

            If Permisos.eliminarUbicacion = -1 Then
                btnEliminar.Visible = True
                lblEliminar.Visible = True
                ntsEliminar.Enabled = True
            Else
                ntsEliminar.Enabled = False
                btnEliminar.Visible = False
                lblEliminar.Visible = False
            End If

            If Permisos.imprimirUbicaciones = -1 Then
                btnImprimir.Visible = True
                lblImprimir.Visible = True
                ntsImprimir.Enabled = True
            Else
                ntsImprimir.Enabled = False
                btnImprimir.Visible = False
                lblImprimir.Visible = False
            End If

        End If

        ' The count is converted implicitly to text, so 12 rows shows "12".
        lblInfo.Text = dgvArticulos.Rows.Count

        ' After the unfiltered list loads, any text still in the filter box is applied again,
        ' narrowing both grids.
        If Not txtFiltro.Text = "" Then
            filtrar()
        End If

    End Sub

    ''' <summary>
    ''' Runs on every change to the filter box, including when it is cleared, and issues two queries
    ''' each time. It repeats the row-count and permission checks of cargarForm but leaves the
    ''' new-entry controls alone.
    ''' </summary>
    Public Sub filtrar()

        ' The filter text is kept on Usuario before querying.
        Usuario.filtroUbicacion = txtFiltro.Text
        Conexion.FiltrarUbicaciones(dgvArticulos, txtFiltro.Text)
        Conexion.FiltrarUbicaciones(informeUbicaciones.dgvProductos, txtFiltro.Text)

        If dgvArticulos.Rows.Count = 0 Then
            btnEliminar.Visible = False
            lblEliminar.Visible = False
            lblDetalles.Visible = False
            btnDetalles.Visible = False
            ntsDetalles.Enabled = False
            ntsImprimir.Enabled = False
            ntsEliminar.Enabled = False
            btnImprimir.Visible = False
            lblImprimir.Visible = False
        Else
            If Permisos.editarUbicacion = -1 Then
                btnDetalles.Visible = True
                lblDetalles.Visible = True
                ntsDetalles.Enabled = True
            Else
                ntsDetalles.Enabled = False
                btnDetalles.Visible = False
                lblDetalles.Visible = False
            End If

            If Permisos.eliminarUbicacion = -1 Then
                btnEliminar.Visible = True
                lblEliminar.Visible = True
                ntsEliminar.Enabled = True
            Else
                ntsEliminar.Enabled = False
                btnEliminar.Visible = False
                lblEliminar.Visible = False
            End If

            If Permisos.imprimirUbicaciones = -1 Then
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

    Private Sub frmTipos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarForm()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        filtrar()
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click

        ' New-entry mode carries no id or name; only the flag is set before the form is shown.
        frmInfoUbicaciones.nuevo = True
        frmInfoUbicaciones.MdiParent = frmPrincipal
        Me.Close()
        frmInfoUbicaciones.Show()

    End Sub

    Private Sub ntsNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsNuevo.Click

        frmInfoUbicaciones.nuevo = True
        frmInfoUbicaciones.MdiParent = frmPrincipal
        Me.Close()
        frmInfoUbicaciones.Show()

    End Sub

    Private Sub btnDetalles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetalles.Click

        frmInfoUbicaciones.nuevo = False
        ' Column 1 holds the name and column 0 the id of the selected row.
        frmInfoUbicaciones.nombreTipo = dgvArticulos.Item(1, dgvArticulos.CurrentRow.Index).Value
        frmInfoUbicaciones.idTipo = dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value
        frmInfoUbicaciones.MdiParent = frmPrincipal
        Me.Close()
        frmInfoUbicaciones.Show()

    End Sub

    Private Sub ntsDetalles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsDetalles.Click

        frmInfoUbicaciones.nuevo = False
        frmInfoUbicaciones.nombreTipo = dgvArticulos.Item(1, dgvArticulos.CurrentRow.Index).Value
        frmInfoUbicaciones.idTipo = dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value
        frmInfoUbicaciones.MdiParent = frmPrincipal
        Me.Close()
        frmInfoUbicaciones.Show()

    End Sub

    Private Sub dgvArticulos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvArticulos.DoubleClick

        ' A double-click is not blocked by hidden buttons, so the row count and edit permission
        ' are checked here again.
        If Not dgvArticulos.Rows.Count = 0 And Permisos.editarUbicacion = -1 Then

            frmInfoUbicaciones.nuevo = False
            frmInfoUbicaciones.nombreTipo = dgvArticulos.Item(1, dgvArticulos.CurrentRow.Index).Value
            frmInfoUbicaciones.idTipo = dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value
            frmInfoUbicaciones.MdiParent = frmPrincipal
            ' Unlike the button handlers, which close this form at once before Show, this close is
            ' queued.
            Me.BeginInvoke(New MethodInvoker(AddressOf Close)) ' closed once the grid has finished its double-click
            frmInfoUbicaciones.Show()

        End If

    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' 35 is Yes/No/Cancel with a question icon, and only a Yes answer (6) goes ahead. Cancel
        ' and No both do nothing.
        If MsgBox("Realmente desea eliminar el registro?", 35, Me.Text) = 6 Then
            ' The delete is keyed on the id in column 0. A False return shows a warning (48) and
            ' leaves the grid untouched.
            If Conexion.eliminarUbicacion(dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value) Then
                MsgBox("Registro eliminado correctamente", 64, Me.Text)
                ' The name is read before cargarForm reloads the grid, so it still comes from the
                ' deleted row.
                Conexion.insertarhistorial("Elimino la Ubicacion (" & dgvArticulos.Item(1, dgvArticulos.CurrentRow.Index).Value & ")")
                cargarForm()
                ' Main-form statistics are refreshed after the reload so they reflect the removal.
                frmPrincipal.estadisticas()
            Else
                MsgBox("No se pudo eliminar el registro", 48, Me.Text)
            End If
        End If

    End Sub

    Private Sub ntsEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsEliminar.Click
        ' Same flow as btnEliminar_Click for the menu item: confirm, delete by id, log the name,
        ' reload, refresh statistics.
        If MsgBox("Realmente desea eliminar el registro?", 35, Me.Text) = 6 Then
            If Conexion.eliminarUbicacion(dgvArticulos.Item(0, dgvArticulos.CurrentRow.Index).Value) Then
                MsgBox("Registro eliminado correctamente", 64, Me.Text)
                Conexion.insertarhistorial("Elimino la Ubicacion (" & dgvArticulos.Item(1, dgvArticulos.CurrentRow.Index).Value & ")")
                cargarForm()
                frmPrincipal.estadisticas()
            Else
                MsgBox("No se pudo eliminar el registro", 48, Me.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' One handler serves the button and the menu item. The report grid was already filled by the
    ''' last cargarForm or filtrar call, so it prints the rows currently listed.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click, ntsImprimir.Click

        informeUbicaciones.MdiParent = frmPrincipal
        Me.Close()
        informeUbicaciones.Show()

    End Sub

End Class
