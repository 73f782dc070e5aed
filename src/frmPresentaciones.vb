' Lists product presentations in a grid, copies the same rows into the grid of
' informePresentaciones, and lets the user filter, open, delete or print them. cargarForm loads
' every row and filtrar narrows both grids by the filter text. Each then shows or hides the new,
' details, delete and print controls from the Permisos flags and the row count. The new and
' details actions set values on frmInfoPresentacion, attach it to frmPrincipal as an MDI child and
' close this form. Deleting reloads through cargarForm, which reapplies any filter still typed.
Imports MySql.Data.MySqlClient

Public Class frmPresentaciones

    'Carga Formulario
    Public Sub cargarForm()

        'Cargando todos los registros
        Conexion.listaPresentaciones(dgvArticulos)
        ' The report form's grid is filled by the same call, so it holds the same rows as this
        ' list.
        Conexion.listaPresentaciones(informePresentaciones.dgvProductos)

        'Foco sobre el Filtro
        txtFiltro.Focus()

        'Habilitando Botones
        If Permisos.crearPresentacion = -1 Then
            ' A value of -1 in Permisos.crearPresentacion shows the new button and label and
            ' enables the menu item; any other value hides them. Unlike the checks below, this one
            ' does not depend on the row count.
            btnNuevo.Visible = True
            lblNuevo.Visible = True
            ntsNuevo.Enabled = True
        Else
            ntsNuevo.Enabled = False
            btnNuevo.Visible = False
            lblNuevo.Visible = False
        End If
        'Segun las filas
        If dgvArticulos.Rows.Count = 0 Then
            ' With no rows there is no current row to edit, delete or print, so these controls are
            ' hidden whatever the permissions. Their click handlers read CurrentRow without
            ' checking it.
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

            ' When rows are present, each action is gated separately by its own Permisos flag,
            ' again only on -1.
            If Permisos.editarPresentacion = -1 Then
                btnDetalles.Visible = True
                lblDetalles.Visible = True
                ntsDetalles.Enabled = True
            Else
                ntsDetalles.Enabled = False
                btnDetalles.Visible = False
                lblDetalles.Visible = False
            End If
            If Permisos.eliminarPresentacion = -1 Then
                btnEliminar.Visible = True
                lblEliminar.Visible = True
                ntsEliminar.Enabled = True
            Else
                ntsEliminar.Enabled = False
                btnEliminar.Visible = False
                lblEliminar.Visible = False
            End If
            If Permisos.imprimirPresentaciones = -1 Then
                btnImprimir.Visible = True
                lblImprimir.Visible = True
                ntsImprimir.Enabled = True
            Else
                ntsImprimir.Enabled = False
                btnImprimir.Visible = False
                lblImprimir.Visible = False
            End If
        End If

        ' Shows the number of loaded rows, for example "12" for twelve rows. filtrar later
        ' overwrites it with the filtered count.
        lblInfo.Text = dgvArticulos.Rows.Count

        ' listaPresentaciones reloads every row, so text still in the filter box, for instance
        ' after a delete, is applied again here. An empty box keeps the full list.
        If txtFiltro.Text <> "" Then
            filtrar()
        End If
    End Sub

    'Funcion Nuevo Registro filtrado
    Public Sub filtrar()
        'Guardando Filtro
        Usuario.filtroPresentacion = txtFiltro.Text
        'Filtrando
        Conexion.FiltrarPresentaciones(txtFiltro.Text, dgvArticulos)
        ' Both grids are filtered together, which keeps the report grid in step with the list.
        Conexion.FiltrarPresentaciones(txtFiltro.Text, informePresentaciones.dgvProductos)
        'Segun las filas
        If dgvArticulos.Rows.Count = 0 Then
            ' Uses the same visibility rules as cargarForm, repeated because the filtered row
            ' count can differ from the full one. The new-record controls are left as cargarForm
            ' set them.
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

            If Permisos.editarPresentacion = -1 Then
                btnDetalles.Visible = True
                lblDetalles.Visible = True
                ntsDetalles.Enabled = True
            Else
                ntsDetalles.Enabled = False
                btnDetalles.Visible = False
                lblDetalles.Visible = False
            End If
            If Permisos.eliminarPresentacion = -1 Then
                btnEliminar.Visible = True
                lblEliminar.Visible = True
                ntsEliminar.Enabled = True
            Else
                ntsEliminar.Enabled = False
                btnEliminar.Visible = False
                lblEliminar.Visible = False
            End If
            If Permisos.imprimirPresentaciones = -1 Then
                btnImprimir.Visible = True
                lblImprimir.Visible = True
                ntsImprimir.Enabled = True
            Else
                ntsImprimir.Enabled = False
                btnImprimir.Visible = False
                lblImprimir.Visible = False
            End If
        End If
        ' Shows the count after filtering, for example "3" when three presentations match.
        lblInfo.Text = dgvArticulos.Rows.Count
    End Sub

    'Load
    Private Sub frmTipos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarForm()
    End Sub

    'Cerrar
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    'Filtro Cambiado
    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        ' Runs on every text change, so each keystroke queries both grids again and stores the
        ' text in Usuario.filtroPresentacion.
        filtrar()
    End Sub

    'Boton Nuevo
    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        ' nuevo = True marks a new record, and no id or name is set. The default instance is made
        ' an MDI child of frmPrincipal before this list closes and it is shown.
        frmInfoPresentacion.nuevo = True
        frmInfoPresentacion.MdiParent = frmPrincipal
        Me.Close()
        frmInfoPresentacion.Show()
    End Sub

    'Menu Nuevo
    Private Sub ntsNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsNuevo.Click
        frmInfoPresentacion.nuevo = True
        frmInfoPresentacion.MdiParent = frmPrincipal
        Me.Close()
        frmInfoPresentacion.Show()
    End Sub

    'Boton Detalles
    Private Sub btnDetalles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetalles.Click
        frmInfoPresentacion.nuevo = False
        ' Column 1 holds the name and column 0 the id of the selected row. Both are read before
        ' Me.Close, while the grid still exists.
        frmInfoPresentacion.nombreTipo = dgvArticulos.Item(1, dgvArticulos.CurrentRow().Index).Value
        frmInfoPresentacion.idTipo = dgvArticulos.Item(0, dgvArticulos.CurrentRow().Index).Value

        frmInfoPresentacion.MdiParent = frmPrincipal
        Me.Close()
        frmInfoPresentacion.Show()
    End Sub

    'Menu Detalles
    Private Sub ntsDetalles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsDetalles.Click
        frmInfoPresentacion.nuevo = False
        frmInfoPresentacion.nombreTipo = dgvArticulos.Item(1, dgvArticulos.CurrentRow().Index).Value
        frmInfoPresentacion.idTipo = dgvArticulos.Item(0, dgvArticulos.CurrentRow().Index).Value

        frmInfoPresentacion.MdiParent = frmPrincipal
        Me.Close()
        frmInfoPresentacion.Show()
    End Sub

    'Presionar DOBLE CLICK
    Private Sub dgvArticulos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvArticulos.DoubleClick
        ' The row count and the edit flag are checked here because hiding the detail controls does
        ' not block a double-click on the grid.
        If dgvArticulos.Rows.Count <> 0 And Permisos.editarPresentacion = -1 Then
            frmInfoPresentacion.nuevo = False
            frmInfoPresentacion.nombreTipo = dgvArticulos.Item(1, dgvArticulos.CurrentRow().Index).Value
            frmInfoPresentacion.idTipo = dgvArticulos.Item(0, dgvArticulos.CurrentRow().Index).Value

            frmInfoPresentacion.MdiParent = frmPrincipal
            Me.BeginInvoke(New MethodInvoker(AddressOf Close)) ' closed once the grid has finished its double-click
            frmInfoPresentacion.Show()
        End If

    End Sub

    'Boton Eliminar
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click

        ' AbortRetryIgnore (2) plus OkCancel (1) gives 3, the Yes/No/Cancel button set, and
        ' Question adds 32. A result of 6 is Yes, so No and Cancel do nothing.
        If MsgBox("Realmente desea eliminar el registro?", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Text) = 6 Then 'Si
            If Conexion.eliminarPresentacion(dgvArticulos.Item(0, dgvArticulos.CurrentRow().Index).Value) Then
                MsgBox("Registro eliminado correctamente", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, Text)
                ' The name is read from the current row before cargarForm reloads the grid, while
                ' the deleted row is still shown.
                Conexion.insertarhistorial("Elimino la Presentacion (" & dgvArticulos.Item(1, dgvArticulos.CurrentRow().Index).Value & ")")
                ' Reloading refreshes the rows, the count and the button visibility, and it
                ' reapplies the filter. frmPrincipal.estadisticas is then called on the main form.
                Me.cargarForm()
                frmPrincipal.estadisticas()
            Else
                MsgBox("No se pudo eliminar el registro", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, Text)
            End If
        End If

    End Sub

    'Menu Eliminar
    Private Sub ntsEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsEliminar.Click
        ' Uses the same confirmation, delete, history and reload sequence as btnEliminar_Click.
        If MsgBox("Realmente desea eliminar el registro?", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Text) = 6 Then 'Si
            If Conexion.eliminarPresentacion(dgvArticulos.Item(0, dgvArticulos.CurrentRow().Index).Value) Then
                MsgBox("Registro eliminado correctamente", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, Text)
                Conexion.insertarhistorial("Elimino la Presentacion (" & dgvArticulos.Item(1, dgvArticulos.CurrentRow().Index).Value & ")")
                Me.cargarForm()
                frmPrincipal.estadisticas()
            Else
                MsgBox("No se pudo eliminar el registro", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, Text)
            End If
        End If

    End Sub

    'Boton Imprimir
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click, ntsImprimir.Click
        ' Handles both the print button and the menu item. The report grid was already filled by
        ' cargarForm or filtrar, so it holds the rows of the current filter.
        informePresentaciones.MdiParent = frmPrincipal
        Me.Close()
        informePresentaciones.Show()
    End Sub
End Class
