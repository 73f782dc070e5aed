' Serves as a report launcher: menu buttons switch TabControl1 between report pages at indexes 0
' to 8, and each page collects a filter (type, presentation, location, article or date range) plus
' a with-photo checkbox. On load, flags on Permisos enable or disable each menu button. Selecting
' a page refills its combo box through Conexion and hides its accept button and label when the
' selected value is 0. Each accept handler has Conexion fill the grid of a result form's default
' instance. Unless the grid shows no data, it then copies the filter and photo choice onto that
' form and shows it as an MDI child of frmPrincipal.
Partial Public Class frmInformes
    Inherits System.Windows.Forms.Form

#Region "Botones MenuHorizontal"
    ''' <summary>
    ''' Each menu button only moves TabControl1 to a fixed page index, so any list loading for that
    ''' page happens in TabControl1_SelectedIndexChanged; the mapping here must stay in step with
    ''' the index checks there.
    ''' </summary>
    Private Sub btnServidor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExistencias.Click
        TabControl1.SelectedIndex = 0
    End Sub
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArticulosTipo.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArticulosPresentacion.Click
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArticulosUbicacion.Click
        TabControl1.SelectedIndex = 4
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalidasPeriodo.Click
        TabControl1.SelectedIndex = 5
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalidaArticulo.Click
        TabControl1.SelectedIndex = 6
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntradaPeriodo.Click
        TabControl1.SelectedIndex = 7
    End Sub


    Private Sub btnUsuarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntradaArticulo.Click
        TabControl1.SelectedIndex = 8
    End Sub
#End Region

    ''' <summary>
    ''' Each page has its own close button, and every one of them closes the whole form rather than
    ''' just leaving the page.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Close()
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Close()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Close()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Close()
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Close()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Close()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Close()
    End Sub

    ''' <summary>
    ''' Each menu button is enabled exactly when its Permisos flag is True, so pages whose button is
    ''' disabled cannot be reached from the menu.
    ''' </summary>
    Private Sub frmInformes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The existencias page has no combo to load, so its accept button and label are shown or
        ' hidden here at load time instead of on tab change.
        If Permisos.listadoExistencias = True Then
            btnExistencias.Enabled = True
            btnAceptarExistencias.Visible = True
            lblExistencias.Visible = True
        Else
            btnExistencias.Enabled = False
            btnAceptarExistencias.Visible = False
            lblExistencias.Visible = False
        End If
        If Permisos.articulosTipo = True Then
            btnArticulosTipo.Enabled = True

        Else
            btnArticulosTipo.Enabled = False
        End If
        If Permisos.articulosPresentcaion = True Then
            btnArticulosPresentacion.Enabled = True

        Else
            btnArticulosPresentacion.Enabled = False
        End If
        If Permisos.articulosUbicacion = True Then
            btnArticulosUbicacion.Enabled = True

        Else
            btnArticulosUbicacion.Enabled = False
        End If

        If Permisos.salidasPeriodo = True Then
            btnSalidasPeriodo.Enabled = True
        Else
            btnSalidasPeriodo.Enabled = False
        End If
        If Permisos.salidasArticulo = True Then
            btnSalidaArticulo.Enabled = True
        Else
            btnSalidaArticulo.Enabled = False
        End If

        If Permisos.entradasPeriodo = True Then
            btnEntradaPeriodo.Enabled = True

        Else
            btnEntradaPeriodo.Enabled = False
        End If
        If Permisos.entradasArticulo = True Then
            btnEntradaArticulo.Enabled = True

        Else
            btnEntradaArticulo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The lists are reloaded every time a page is selected, so returning to a page picks up rows
    ''' added since the last visit. Pages 0, 5 and 7 have no combo and load nothing here.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Llena Tipos
        If TabControl1.SelectedIndex = 2 Then


            Conexion.listarTipos(Me.cbTipos)
            ' A SelectedValue of 0 after filling is treated as having no usable choice, so the
            ' accept button and its label are hidden. For example, if cbTipos comes back with
            ' SelectedValue 0, btnAceptarTipos cannot be clicked on page 2.
            If cbTipos.SelectedValue = 0 Then
                Me.btnAceptarTipos.Visible = False
                Me.lblTipos.Visible = False
            Else
                Me.btnAceptarTipos.Visible = True
                Me.lblTipos.Visible = True
            End If

        End If
        ' Lllena presentacion
        If TabControl1.SelectedIndex = 3 Then


            Conexion.listarPresentaciones(Me.cbPresentaciones)
            If Me.cbPresentaciones.SelectedValue = 0 Then
                Me.btnAceptarPresentacion.Visible = False
                Me.lblPresentacion.Visible = False
            Else
                Me.btnAceptarPresentacion.Visible = True
                Me.lblPresentacion.Visible = True
            End If

        End If

        ' llena ubicaciones
        If TabControl1.SelectedIndex = 4 Then
            Conexion.listarUbicaciones(Me.cbUbicaciones)
            If Me.cbUbicaciones.SelectedValue = 0 Then
                Me.btnAceptarUbicacion.Visible = False
                Me.lblUbicacion.Visible = False
            Else
                Me.btnAceptarUbicacion.Visible = True
                Me.lblUbicacion.Visible = True
            End If

        End If


        '' llena combo articulos salidas
        If TabControl1.SelectedIndex = 6 Then
            ' Pages 6 and 8 both use Conexion.listarArticulos, but each fills its own combo, so
            ' the selections for outgoing and incoming movements stay independent.
            Conexion.listarArticulos(Me.cbArticulosSalidas)
            If Me.cbArticulosSalidas.SelectedValue = 0 Then
                Me.btnSalidasArticulo.Visible = False
                Me.lblSalidasA.Visible = False
            Else
                Me.btnSalidasArticulo.Visible = True
                Me.lblSalidasA.Visible = True
            End If

        End If

        '' llena combo articulos entradas
        If TabControl1.SelectedIndex = 8 Then
            Conexion.listarArticulos(Me.cbArticulosEntradas)
            If Me.cbArticulosEntradas.SelectedValue = 0 Then
                Me.btnEntradasArticulos.Visible = False
                Me.lblEntradasA.Visible = False
            Else
                Me.btnEntradasArticulos.Visible = True
                Me.lblEntradasA.Visible = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' procedencia has to be set before ShowDialog, because the dialog runs modally and this form
    ''' waits until it closes.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        listadoArticulosInforme.procedencia = "Salidas"
        listadoArticulosInforme.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same dialog as Button8, told with "Entradas" to work with incoming rather than outgoing
    ''' movements.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        listadoArticulosInforme.procedencia = "Entradas"
        listadoArticulosInforme.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only one of the two radio buttons is expected to be checked. If neither is, no query runs
    ''' and the grid keeps whatever it held before.
    ''' </summary>
    Private Sub btnAceptarExistencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptarExistencias.Click
        If rbConExistencia.Checked = True Then
            ' "Si" limits the listing to articles with stock, and "No" lists all of them, matching
            ' the radio button that was checked.
            Conexion.listadoExistencias(frmListadoExistencias.dgvProductos, "Si")
        End If
        If rbTodosArticulos.Checked = True Then
            Conexion.listadoExistencias(frmListadoExistencias.dgvProductos, "No")
        End If
        ' A count of exactly one is treated as no data, because a DataGridView that lets users add
        ' rows always shows one blank new row. With no results the user gets a warning and no
        ' report form opens.
        If (frmListadoExistencias.dgvProductos.Rows.Count = 1) Then
            MsgBox("No hay datos para mostrar", MsgBoxStyle.Exclamation, Text)
        Else
            ' The photo choice is copied onto the form before Show, so it is already set when the
            ' form displays.
            frmListadoExistencias.conFoto = chConFoto.Checked
            frmListadoExistencias.MdiParent = frmPrincipal
            frmListadoExistencias.Show()
        End If

    End Sub


    Private Sub btnAceptarTipos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptarTipos.Click

        ' The grid is filled with the SelectedValue of cbTipos, while the visible text of the
        ' combo goes to the report form below as its caption value.
        Conexion.articulosTipo(frmArticulosTipo.dgvProductos, Me.cbTipos.SelectedValue)
        If (frmArticulosTipo.dgvProductos.Rows.Count = 1) Then
            MsgBox("No hay datos para mostrar", MsgBoxStyle.Exclamation, Text)
        Else
            frmArticulosTipo.conFoto = chConfotoTipo.Checked
            frmArticulosTipo.tipo = cbTipos.Text
            frmArticulosTipo.MdiParent = frmPrincipal
            frmArticulosTipo.Show()
        End If

    End Sub

    ''' <summary>
    ''' Follows the same fill, empty-check and show sequence as the types report, filtered by the
    ''' SelectedValue of cbPresentaciones.
    ''' </summary>
    Private Sub btnAceptarPresentacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptarPresentacion.Click

        Conexion.articulosPresentacion(frmArticulosPresentaciones.dgvProductos, Me.cbPresentaciones.SelectedValue)
        If (frmArticulosPresentaciones.dgvProductos.Rows.Count = 1) Then
            MsgBox("No hay datos para mostrar", MsgBoxStyle.Exclamation, Text)
        Else
            frmArticulosPresentaciones.conFoto = chConfotoPresentacion.Checked
            frmArticulosPresentaciones.presentacion = cbPresentaciones.Text
            frmArticulosPresentaciones.MdiParent = frmPrincipal
            frmArticulosPresentaciones.Show()
        End If

    End Sub

    Private Sub btnAceptarUbicacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptarUbicacion.Click
        ' Filters by the SelectedValue of cbUbicaciones, then passes the displayed location text
        ' through the form's Ubicacion property.
        Conexion.articulosUbicacion(frmArticulosUbicacion.dgvProductos, Me.cbUbicaciones.SelectedValue)
        If (frmArticulosUbicacion.dgvProductos.Rows.Count = 1) Then
            MsgBox("No hay datos para mostrar", MsgBoxStyle.Exclamation, Text)
        Else
            frmArticulosUbicacion.conFoto = chConfotoUbicacion.Checked
            frmArticulosUbicacion.Ubicacion = cbUbicaciones.Text
            frmArticulosUbicacion.MdiParent = frmPrincipal
            frmArticulosUbicacion.Show()
        End If

    End Sub
    Private Sub btnAceptarSalidasP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptarSalidasP.Click
        ' Both DateTimePicker values are passed as they are, with no check that the start date
        ' falls before the end date.
        Conexion.salidasPeriodo(frmSalidasPeriodo.dgvProductos, dtfechaInicioSalidaPeriodo.Value, dtFechaFinalSalidaPeriodo.Value)
        If (frmSalidasPeriodo.dgvProductos.Rows.Count = 1) Then
            MsgBox("No hay datos para mostrar", MsgBoxStyle.Exclamation, Text)
        Else
            frmSalidasPeriodo.conFoto = chConFotoSalidaPeriodo.Checked
            ' The same two dates used for the query are stored on the report form, so what it
            ' shows matches the rows it was given.
            frmSalidasPeriodo.fechaInicio = dtfechaInicioSalidaPeriodo.Value
            frmSalidasPeriodo.fechaFinal = dtFechaFinalSalidaPeriodo.Value
            frmSalidasPeriodo.MdiParent = frmPrincipal
            frmSalidasPeriodo.Show()
        End If

    End Sub

    Private Sub btnSalidasArticulo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalidasArticulo.Click
        ' The query uses the article's SelectedValue, and the article name shown to the user comes
        ' from the combo text.
        Conexion.salidasArticulo(frmSalidasArticulo.dgvProductos, Me.cbArticulosSalidas.SelectedValue)
        If (frmSalidasArticulo.dgvProductos.Rows.Count = 1) Then
            MsgBox("No hay datos para mostrar", MsgBoxStyle.Exclamation, Text)
        Else
            frmSalidasArticulo.conFoto = chConfotoSalidaArticulo.Checked
            frmSalidasArticulo.nombreArticulo = Me.cbArticulosSalidas.Text
            frmSalidasArticulo.MdiParent = frmPrincipal
            frmSalidasArticulo.Show()
        End If

    End Sub

    Private Sub btnEntradasPeriodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntradasPeriodo.Click
        ' The incoming-by-period report works like the outgoing one, using its own pair of pickers
        ' and its own photo checkbox.
        Conexion.entradasPeriodo(frmEntradasPeriodo.dgvProductos, dtFechainicioentradaperiodo.Value, dtfechafinalentradaperiodo.Value)
        If (frmEntradasPeriodo.dgvProductos.Rows.Count = 1) Then
            MsgBox("No hay datos para mostrar", MsgBoxStyle.Exclamation, Text)
        Else
            frmEntradasPeriodo.conFoto = chconfotoentradaperiodo.Checked
            frmEntradasPeriodo.fechaInicio = dtFechainicioentradaperiodo.Value
            frmEntradasPeriodo.fechaFinal = dtfechafinalentradaperiodo.Value
            frmEntradasPeriodo.MdiParent = frmPrincipal
            frmEntradasPeriodo.Show()
        End If
    End Sub

    Private Sub btnEntradasArticulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntradasArticulos.Click
        ' Uses cbArticulosEntradas, the combo loaded when page 8 is selected, so that page must
        ' have been visited for the combo to hold a value.
        Conexion.entradasArticulo(frmEntradasArticulo.dgvProductos, Me.cbArticulosEntradas.SelectedValue)
        If (frmEntradasArticulo.dgvProductos.Rows.Count = 1) Then
            MsgBox("No hay datos para mostrar", MsgBoxStyle.Exclamation, Text)
        Else
            frmEntradasArticulo.conFoto = chConFotoEntradasArticulo.Checked
            frmEntradasArticulo.nombreArticulo = Me.cbArticulosEntradas.Text
            frmEntradasArticulo.MdiParent = frmPrincipal
            frmEntradasArticulo.Show()
        End If

    End Sub

End Class
