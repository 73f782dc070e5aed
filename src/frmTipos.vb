''' <summary>
''' Shows article types in a grid, filters them by typed text, and shows or hides the new, details,
''' delete and print controls according to the Permisos flags and whether any rows are listed.
''' cargarForm fills this grid and the report form's grid, then reapplies any filter text still in
''' the box. filtrar saves that text in Usuario.filtroTipo and refills both grids with it, so the
''' report always matches the visible list. The details and delete actions read the selected row's
''' id from column 0 and its name from column 1. Opening another form sets its MDI parent to
''' frmPrincipal and closes this form first.
''' </summary>
Public Class frmTipos
    Public Sub cargarForm()

        ' Both grids are filled so the report form, used through its default instance, holds the
        ' same rows as this list.
        Conexion.listaTipos(Me.dgvArticulos)
        Conexion.listaTipos(informeTipos.dgvProductos)
        Me.txtFiltro.Focus()

        ' Creating a type needs no selected row, so the new controls depend only on the permission
        ' and not on the row count.
        If Permisos.crearTipo = True Then

            Me.btnNuevo.Visible = True
            Me.lblNuevo.Visible = True
            Me.ntsNuevo.Enabled = True

        Else

            Me.ntsNuevo.Enabled = False
            Me.btnNuevo.Visible = False
            Me.lblNuevo.Visible = False

        End If

        ' The details, delete and print handlers read CurrentRow, so with zero rows those controls
        ' are hidden whatever the permissions allow.
        If Me.dgvArticulos.Rows.Count = 0 Then

            Me.btnEliminar.Visible = False
            Me.lblEliminar.Visible = False
            Me.lblDetalles.Visible = False
            Me.btnDetalles.Visible = False
            Me.ntsDetalles.Enabled = False
            Me.ntsImprimir.Enabled = False
            Me.ntsEliminar.Enabled = False
            Me.btnImprimir.Visible = False
            Me.lblImprimir.Visible = False

        Else

            If Permisos.editarTipo = True Then
                Me.btnDetalles.Visible = True
                Me.lblDetalles.Visible = True
                Me.ntsDetalles.Enabled = True
            Else
                Me.ntsDetalles.Enabled = False
                Me.btnDetalles.Visible = False
                Me.lblDetalles.Visible = False
            End If
            If Permisos.eliminarTipo = True Then
                Me.btnEliminar.Visible = True
                Me.lblEliminar.Visible = True
                Me.ntsEliminar.Enabled = True
            Else
                Me.ntsEliminar.Enabled = False
                Me.btnEliminar.Visible = False
                Me.lblEliminar.Visible = False
            End If
            If Permisos.imprimirTipos = True Then
                Me.btnImprimir.Visible = True
                Me.lblImprimir.Visible = True
                Me.ntsImprimir.Enabled = True
            Else
                Me.ntsImprimir.Enabled = False
                Me.btnImprimir.Visible = False
                Me.lblImprimir.Visible = False
            End If
        End If
        ' The count is converted to text, so a grid with 12 rows shows "12".
        Me.lblInfo.Text = Me.dgvArticulos.Rows.Count
        ' Reapplying a leftover filter runs filtrar's own row-count gating and count update, which
        ' then replace the values set above.
        If Me.txtFiltro.Text <> "" Then
            filtrar()
        End If
    End Sub

    Private Sub frmTipos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarForm()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub
    ''' <summary>
    ''' Saves the text before querying, so the filter can be read elsewhere through
    ''' Usuario.filtroTipo. Both grids get the same filter text.
    ''' </summary>
    Public Sub filtrar()
        Usuario.filtroTipo = Me.txtFiltro.Text
        Conexion.FiltrarTipos(Me.dgvArticulos, Me.txtFiltro.Text)
        Conexion.FiltrarTipos(informeTipos.dgvProductos, Me.txtFiltro.Text)
        ' Repeats cargarForm's gating on the filtered result: a filter that matches nothing hides
        ' the details, delete and print controls. Both copies of this logic must change together.
        If Me.dgvArticulos.Rows.Count = 0 Then

            Me.btnEliminar.Visible = False
            Me.lblEliminar.Visible = False
            Me.lblDetalles.Visible = False
            Me.btnDetalles.Visible = False
            Me.ntsDetalles.Enabled = False
            Me.ntsImprimir.Enabled = False
            Me.ntsEliminar.Enabled = False
            Me.btnImprimir.Visible = False
            Me.lblImprimir.Visible = False
        Else
            If Permisos.editarTipo = True Then
                Me.btnDetalles.Visible = True
                Me.lblDetalles.Visible = True
                Me.ntsDetalles.Enabled = True
            Else
                Me.ntsDetalles.Enabled = False
                Me.btnDetalles.Visible = False
                Me.lblDetalles.Visible = False
            End If
            If Permisos.eliminarTipo = True Then
                Me.btnEliminar.Visible = True
                Me.lblEliminar.Visible = True
                Me.ntsEliminar.Enabled = True
            Else
                Me.ntsEliminar.Enabled = False
                Me.btnEliminar.Visible = False
                Me.lblEliminar.Visible = False
            End If
            If Permisos.imprimirTipos = True Then
                Me.btnImprimir.Visible = True
                Me.lblImprimir.Visible = True
                Me.ntsImprimir.Enabled = True
            Else
                Me.ntsImprimir.Enabled = False
                Me.btnImprimir.Visible = False
                Me.lblImprimir.Visible = False
            End If

        End If
        Me.lblInfo.Text = Me.dgvArticulos.Rows.Count
    End Sub

    ''' <summary>
    ''' Every keystroke refilters, including one that clears the box, in which case an empty string
    ''' goes to FiltrarTipos.
    ''' </summary>
    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        filtrar()
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        ' Sets creation mode and passes no id or name. This form closes before the detail form is
        ' shown.
        frmInfoTipo.nuevo = True
        frmInfoTipo.MdiParent = frmPrincipal
        Me.Close()
        frmInfoTipo.Show()
    End Sub

    Private Sub ntsNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsNuevo.Click
        frmInfoTipo.nuevo = True
        frmInfoTipo.MdiParent = frmPrincipal
        Me.Close()
        frmInfoTipo.Show()
    End Sub

    Private Sub btnDetalles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetalles.Click
        frmInfoTipo.nuevo = False
        ' Column 1 holds the type's name and column 0 its id, both read from the current row.
        frmInfoTipo.nombreTipo = Me.dgvArticulos.Item(1, Me.dgvArticulos.CurrentRow.Index).Value
        frmInfoTipo.idTipo = Me.dgvArticulos.Item(0, Me.dgvArticulos.CurrentRow.Index).Value
        frmInfoTipo.MdiParent = frmPrincipal
        Me.Close()
        frmInfoTipo.Show()
    End Sub

    Private Sub ntsDetalles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsDetalles.Click
        frmInfoTipo.nuevo = False
        frmInfoTipo.nombreTipo = Me.dgvArticulos.Item(1, Me.dgvArticulos.CurrentRow.Index).Value
        frmInfoTipo.idTipo = Me.dgvArticulos.Item(0, Me.dgvArticulos.CurrentRow.Index).Value
        frmInfoTipo.MdiParent = frmPrincipal
        Me.Close()
        frmInfoTipo.Show()
    End Sub
    Private Sub dgvArticulos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvArticulos.DoubleClick
        ' The double-click is not tied to the hidden buttons, so it checks for rows and the edit
        ' permission itself. The two conditions are joined with And, so both are evaluated.
        If Me.dgvArticulos.Rows.Count <> 0 And Permisos.editarTipo = True Then
            frmInfoTipo.nuevo = False
            frmInfoTipo.nombreTipo = Me.dgvArticulos.Item(1, Me.dgvArticulos.CurrentRow.Index).Value
            frmInfoTipo.idTipo = Me.dgvArticulos.Item(0, Me.dgvArticulos.CurrentRow.Index).Value
            frmInfoTipo.MdiParent = frmPrincipal
            Me.BeginInvoke(New MethodInvoker(AddressOf Close)) ' closed once the grid has finished its double-click
            frmInfoTipo.Show()
        End If

    End Sub
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' Only Yes deletes; choosing No or Cancel does nothing.
        If MsgBox("Realmente desea eliminar el registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, Me.Text) = MsgBoxResult.Yes Then
            If Conexion.eliminarTipo(Me.dgvArticulos.Item(0, Me.dgvArticulos.CurrentRow.Index).Value) Then
                MsgBox("Registro eliminado correctamente", MsgBoxStyle.Information, Me.Text)
                ' The name is read after the delete but before cargarForm reloads the grid, so it
                ' still belongs to the deleted row. Reading it after the reload would log another
                ' row's name.
                Conexion.insertarhistorial("Elimino el tipo de Articulo (" & Me.dgvArticulos.Item(1, Me.dgvArticulos.CurrentRow.Index).Value & ")")
                ' The reload also reapplies the current filter and the control gating, and
                ' estadisticas refreshes frmPrincipal after the row count changes.
                cargarForm()
                frmPrincipal.estadisticas()
            Else
                ' On failure the grid is not reloaded and keeps its rows.
                MsgBox("No se pudo eliminar el registro", MsgBoxStyle.Exclamation, Me.Text)
            End If
        End If
    End Sub


    Private Sub ntsEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsEliminar.Click
        ' Duplicates btnEliminar_Click step for step, so changes must be made in both handlers.
        If MsgBox("Realmente desea eliminar el registro?", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, Me.Text) = MsgBoxResult.Yes Then
            If Conexion.eliminarTipo(Me.dgvArticulos.Item(0, Me.dgvArticulos.CurrentRow.Index).Value) Then
                MsgBox("Registro eliminado correctamente", MsgBoxStyle.Information, Me.Text)
                Conexion.insertarhistorial("Elimino el tipo de Articulo (" & Me.dgvArticulos.Item(1, Me.dgvArticulos.CurrentRow.Index).Value & ")")
                cargarForm()
                frmPrincipal.estadisticas()
            Else
                MsgBox("No se pudo eliminar el registro", MsgBoxStyle.Exclamation, Me.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both print controls. The report grid was already filled by cargarForm or
    ''' filtrar with the current filter, so it needs no reload here.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click, ntsImprimir.Click
        informeTipos.MdiParent = frmPrincipal
        Me.Close()
        informeTipos.Show()
    End Sub
End Class
