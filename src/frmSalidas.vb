''' <summary>
''' Lists the rows of Conexion.listaVentas in dgvArticulos and repeats every load and filter on
''' informeSalidas's grid, so the report opened from here shows the same rows. Load runs cargarForm,
''' which fills both grids, applies the crearSalida permission and restores the shared filter
''' choice. The combo, the text box and the date picker then all lead to filtrar, which reapplies
''' Conexion.filtraVentas and sets the print controls from the row count and imprimirSalidas.
''' </summary>
Public Class frmSalidas

    Public Sub cargarForm()

        'Carga DatagGrid con Datos
        Conexion.listaVentas(dgvArticulos)
        Conexion.listaVentas(informeSalidas.dgvProductos)

        txtFiltro.Focus()

        'Permisos

        If Permisos.crearSalida = True Then
            btnNuevo.Visible = True
            lblNuevo.Visible = True
            ntsNuevo.Enabled = True
        Else
            btnNuevo.Visible = False
            lblNuevo.Visible = False
            ntsNuevo.Enabled = False
        End If

        ' Changing the index runs filtrar. Usuario.filtro is shared with frmArticulos, whose
        ' combo has four items; this one has two.
        ComboBox1.SelectedIndex = If(Usuario.filtro < ComboBox1.Items.Count, Usuario.filtro, 0)

    End Sub

    Public Sub filtrar()

        ' Index 0 is "Articulo" and filters by text; otherwise by the picker's date.
        If ComboBox1.SelectedIndex = 0 Then
            Conexion.filtraVentas(dgvArticulos, ComboBox1.Text, txtFiltro.Text)
            Conexion.filtraVentas(informeSalidas.dgvProductos, ComboBox1.Text, txtFiltro.Text)
        Else
            Conexion.filtraVentas(dgvArticulos, ComboBox1.Text, DateTimePicker1.Value)
            Conexion.filtraVentas(informeSalidas.dgvProductos, ComboBox1.Text, DateTimePicker1.Value)
        End If

        ' With no rows the print controls are hidden even when imprimirSalidas is granted.
        If dgvArticulos.Rows.Count = 0 Then
            ntsImprimir.Enabled = False
            btnImprimir.Visible = False
            lblImprimir.Visible = False
        Else
            If Permisos.imprimirSalidas = True Then
                ntsImprimir.Enabled = True
                btnImprimir.Visible = True
                lblImprimir.Visible = True
            Else
                ntsImprimir.Enabled = False
                btnImprimir.Visible = False
                lblImprimir.Visible = False
            End If
        End If

        ' Shows the count of rows left after filtering; the Integer is converted to text
        ' implicitly.
        lblInfo.Text = dgvArticulos.Rows.Count

    End Sub

    Private Sub frmSalidas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cargarForm()

    End Sub

    ''' <summary>
    ''' One handler serves both inputs, so typing and picking a date each re-run filtrar.
    ''' </summary>
    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged, DateTimePicker1.ValueChanged

        filtrar()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Index 1 shows only the picker and index 0 only the text box, matching the branch filtrar
        ' takes.
        DateTimePicker1.Visible = ComboBox1.SelectedIndex = 1
        txtFiltro.Visible = ComboBox1.SelectedIndex = 0

        Usuario.filtro = ComboBox1.SelectedIndex

        filtrar()

    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click, ntsNuevo.Click
        ' The shared nuevo and procedencia fields are set before Show, so frmInfoEntrada already
        ' has them when it opens inside frmPrincipal.
        frmInfoEntrada.nuevo = True
        frmInfoEntrada.procedencia = "Salidas"
        frmInfoEntrada.MdiParent = frmPrincipal
        Me.Close()
        frmInfoEntrada.Show()

    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click, ntsImprimir.Click
        ' The report grid already holds the current filtered rows.
        informeSalidas.MdiParent = frmPrincipal
        Me.Close()
        informeSalidas.Show()

    End Sub

End Class
