''' <summary>
''' Lists purchase entries in dgvArticulos and loads the same rows and filters into
''' informeEntradas.dgvProductos, so the report matches what the user sees. cargarForm fills both
''' grids, applies the create and print permissions, and restores the saved filter mode. filtrar
''' queries both grids again by text or by date, depending on the combo index, then updates the
''' print controls and the row count. The text, date and combo change events all go through filtrar,
''' and the combo choice is saved in Usuario.filtro so it survives reopening the form.
''' </summary>
Public Class frmEntradas

    Public Sub cargarForm()

        'Carga DatagGrid con Datos
        Conexion.listaCompras(dgvArticulos)
        Conexion.listaCompras(informeEntradas.dgvProductos)

        txtFiltro.Focus()

        'Permisos

        If Permisos.crearEntrada = True Then
            btnNuevo.Visible = True
            lblNuevo.Visible = True
            ntsNuevo.Enabled = True
        Else
            btnNuevo.Visible = False
            lblNuevo.Visible = False
            ntsNuevo.Enabled = False
        End If

        ' Printing is offered only when there are rows and the user has the print permission;
        ' filtrar applies the same rule after every query.
        If dgvArticulos.Rows.Count = 0 Then
            ntsImprimir.Enabled = False
            btnImprimir.Visible = False
            lblImprimir.Visible = False
        Else
            If Permisos.imprimirEntradas = True Then
                ntsImprimir.Enabled = True
                btnImprimir.Visible = True
                lblImprimir.Visible = True
            Else
                ntsImprimir.Enabled = False
                btnImprimir.Visible = False
                lblImprimir.Visible = False
            End If
        End If

        ' A saved index that fits the combo is restored, for example 1 with two items; one out of
        ' range, such as 5, falls back to 0. A change of index raises SelectedIndexChanged, which
        ' shows the matching filter control and runs filtrar.
        ComboBox1.SelectedIndex = If(Usuario.filtro < ComboBox1.Items.Count, Usuario.filtro, 0)

        lblInfo.Text = dgvArticulos.Rows.Count

        If Not txtFiltro.Text = "" Then filtrar()

    End Sub

    Public Sub filtrar()

        ' Index 0 filters by the typed text; any other index filters by the picker's date.
        If ComboBox1.SelectedIndex = 0 Then
            Conexion.filtraCompras(dgvArticulos, ComboBox1.Text, txtFiltro.Text)
            Conexion.filtraCompras(informeEntradas.dgvProductos, ComboBox1.Text, txtFiltro.Text)
        Else
            Conexion.filtraCompras(dgvArticulos, ComboBox1.Text, DateTimePicker1.Value)
            Conexion.filtraCompras(informeEntradas.dgvProductos, ComboBox1.Text, DateTimePicker1.Value)
        End If

        If dgvArticulos.Rows.Count = 0 Then
            ntsImprimir.Enabled = False
            btnImprimir.Visible = False
            lblImprimir.Visible = False
        Else
            If Permisos.imprimirEntradas = True Then
                ntsImprimir.Enabled = True
                btnImprimir.Visible = True
                lblImprimir.Visible = True
            Else
                ntsImprimir.Enabled = False
                btnImprimir.Visible = False
                lblImprimir.Visible = False
            End If
        End If

        ' The count is taken after filtering, so it shows the visible rows, not the total.
        lblInfo.Text = dgvArticulos.Rows.Count

    End Sub

    Private Sub frmSalidas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cargarForm()

    End Sub

    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged

        filtrar()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Indices above 1 leave both controls as they were.
        If ComboBox1.SelectedIndex = 0 Then
            DateTimePicker1.Visible = False
            txtFiltro.Visible = True
        ElseIf ComboBox1.SelectedIndex = 1 Then
            DateTimePicker1.Visible = True
            txtFiltro.Visible = False
        End If

        ' Saved so the next cargarForm restores this filter mode.
        Usuario.filtro = ComboBox1.SelectedIndex

        filtrar()

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        filtrar()

    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        ' These values are set on frmInfoEntrada before Show, so the form opens in create mode,
        ' inside frmPrincipal, and knows it came from here.
        frmInfoEntrada.nuevo = True
        frmInfoEntrada.procedencia = "Entradas"
        frmInfoEntrada.MdiParent = frmPrincipal
        Me.Close()
        frmInfoEntrada.Show()

    End Sub

    ''' <summary>
    ''' Same steps as btnNuevo_Click, for the tool strip item.
    ''' </summary>
    Private Sub ntsNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsNuevo.Click
        frmInfoEntrada.nuevo = True
        frmInfoEntrada.procedencia = "Entradas"
        frmInfoEntrada.MdiParent = frmPrincipal
        Me.Close()
        frmInfoEntrada.Show()

    End Sub

    ''' <summary>
    ''' Handles both the button and the tool strip item; the report grid already holds the filtered
    ''' rows from filtrar.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click, ntsImprimir.Click
        informeEntradas.MdiParent = frmPrincipal
        Me.Close()
        informeEntradas.Show()

    End Sub

End Class
