Imports Xunit
Imports MinoDor

' Jobs 13, 14, 17 and 18: goods in and out (frmEntradas, frmSalidas, frmInfoEntrada) and the
' article picker of frmInformes. Need the SQL Server stand-in and a display.
Public Class MovimientosTests
    ''' <summary>
    ''' The exact text of the save confirmation; tests compare the full list of dialog texts against
    ''' an array holding only this, so any extra dialog makes them fail.
    ''' </summary>
    Const OK = "Datos guardados correctamente"

    Private Shared ReadOnly Property F As MinoDor.My.MyProject.MyForms
        Get
            Return MinoDor.My.MyProject.Forms
        End Get
    End Property

    ' Each test works in a company of its own, so the lists hold only its rows. The lists open
    ' from the main window, as MDI children that can be clicked only while it is shown.
    Public Sub New()
        ' The company id is random from 100000 upward, so other tests and earlier runs are
        ' unlikely to share it, and the lists show only rows added here.
        Usuario.idEmpresa = New Random().Next(100000, Integer.MaxValue)
        ' Usuario is shared state. FiltroDeArticulosFueraDeRango sets filtro to 3, so each test
        ' resets it.
        Usuario.filtro = 0
        F.frmPrincipal.Show()
    End Sub

    ' A new article with stock 0 in the current company; returns its id and name.
    Private Shared Function Articulo() As KeyValuePair(Of Integer, String)
        ' The name is "A" plus the first 10 hex digits of a new GUID, 11 characters in all. The
        ' same name is used for the type, presentation, location and article, so each can be found
        ' again by name.
        Dim n = "A" & Guid.NewGuid().ToString("N").Substring(0, 10)
        Conexion.insertarTipo(n, "No") : Conexion.insertarPresentacion(n, "No") : Conexion.insertarUbicacion(n)
        ' The column names are built from the table name. For t = "Tipo" it looks up idTipo where
        ' nombreTipo = n in table Tipo.
        Dim id = Function(t As String) Conexion.ObtenerIDColumna("id" & t, "nombre" & t, t, n)
        Dim foto As New PictureBox With {.Image = MinoDor.My.Resources.sinImagen}
        ' The stock argument is 0. Assert.True stops the test here if the insert reports failure.
        Assert.True(Conexion.insertarProducto(n, n, id("Tipo"), 0, "", id("Presentacion"), foto, "", id("Ubicacion"), Usuario.idEmpresa))
        ' The id is read back by name, since insertarProducto returns only a Boolean.
        Return New KeyValuePair(Of Integer, String)(Conexion.ObtenerIDColumna("idProducto", "nombreProducto", "producto", n), n)
    End Function

    ''' <summary>
    ''' This expects the grid's DataSource to be a DataTable. CType throws for anything else.
    ''' </summary>
    Private Shared Function Filas(ByVal g As DataGridView) As DataRow()
        Return CType(g.DataSource, DataTable).Rows.Cast(Of DataRow).ToArray()
    End Function

    ' Nuevo of the list, then quantity and Guardar in frmInfoEntrada; returns the message texts.
    Private Shared Function Registrar(ByVal lista As Func(Of Button), ByVal cantidad As String) As List(Of String)
        ' The button comes from a Func, so it is read only when Registrar runs, after the caller
        ' has opened the list form.
        lista().PerformClick()
        F.frmInfoEntrada.txtCantidad.Text = cantidad
        Return Dialogos.Responder(Sub() F.frmInfoEntrada.btnAceptar.PerformClick())
    End Function

    <Fact>
    Public Sub EntradaSumaALaExistenciaYVuelveAEntradas()
        Dim a = Articulo()
        F.frmPrincipal.btnEntradas.PerformClick()
        Assert.Equal({OK}, Registrar(Function() F.frmEntradas.btnNuevo, "10"))
        ' Stock starts at 0, so one entry of 10 gives 10.
        Assert.Equal(10, CInt(Conexion.cantidadProductoActual(a.Key)))
        Assert.Equal(a.Value, Filas(F.frmEntradas.dgvArticulos).Single()("Articulo"))
        Dim g As New DataGridView
        ' The description holds the unique article name, so exactly one history row should match
        ' this single entry.
        Conexion.listaHistorial(g, "select * from historial where descripcion = 'Inserto una nueva entrada del articulo (" & a.Value & ")'")
        Assert.Single(Filas(g))
        F.frmEntradas.Close()
    End Sub

    <Fact>
    Public Sub SalidaRestaSeListaFiltraEImprime()
        Dim a = Articulo()
        ' A purchase of 10 sets up the stock, so the exit of 3 below leaves 7.
        Conexion.insertarCompra(a.Key, 10)
        F.frmPrincipal.btnSalidas.PerformClick()
        Assert.Equal({OK}, Registrar(Function() F.frmSalidas.btnNuevo, "3"))
        Dim s = F.frmSalidas
        Assert.Equal(7, CInt(Conexion.cantidadProductoActual(a.Key)))
        Assert.Equal(a.Value, Filas(s.dgvArticulos).Single()("Articulo"))
        ' No article is named "x" plus this name, so the filter empties the list and Imprimir is
        ' hidden.
        s.txtFiltro.Text = "x" & a.Value
        Assert.Empty(Filas(s.dgvArticulos))
        Assert.False(s.btnImprimir.Visible)
        ' With the combo at index 1 the date picker drives the list. Yesterday shows nothing;
        ' today shows the exit just registered.
        s.ComboBox1.SelectedIndex = 1
        s.DateTimePicker1.Value = Today.AddDays(-1)
        Assert.Empty(Filas(s.dgvArticulos))
        s.DateTimePicker1.Value = Today
        Assert.Single(Filas(s.dgvArticulos))
        Dialogos.Responder(Sub() s.btnImprimir.PerformClick())
        Assert.True(F.informeSalidas.Visible)
        Assert.Equal(a.Value, Filas(F.informeSalidas.dgvProductos).Single()("Articulo"))
        F.informeSalidas.Close()
    End Sub

    <Fact>
    Public Sub ElSelectorPoneElArticuloEnElComboDelInforme()
        Dim a = Articulo(), b = Articulo()
        ' Article b gets both a sale and a purchase, so it has a row in both the exits report and
        ' the entries report.
        Conexion.insertarVenta(b.Key, 2) : Conexion.insertarCompra(b.Key, 4)
        F.frmPrincipal.btnInformes.PerformClick()
        Dim i = F.frmInformes
        ' Each item pairs a tab index with its search button, article combo, report button and
        ' result grid. The loop runs the same steps for exits (tab 6) and entries (tab 8).
        For Each c In {New With {.tab = 6, .buscar = i.Button8, .combo = i.cbArticulosSalidas, .informe = i.btnSalidasArticulo, .grid = F.frmSalidasArticulo.dgvProductos},
                       New With {.tab = 8, .buscar = i.Button10, .combo = i.cbArticulosEntradas, .informe = i.btnEntradasArticulos, .grid = F.frmEntradasArticulo.dgvProductos}}
            i.TabControl1.SelectedIndex = c.tab
            Assert.Equal(a.Value, c.combo.Text)
            ' The click on buscar does not return until the picker closes, so a timer fills in and
            ' accepts the picker while that click is still running.
            Dim reloj As New Timer With {.Interval = 50}
            AddHandler reloj.Tick, Sub()
                                       ' Ticks that come before the picker is shown do nothing and
                                       ' wait for the next one.
                                       If Not F.listadoArticulosInforme.Visible Then Exit Sub
                                       ' The timer is stopped first so that a later tick cannot
                                       ' press Aceptar a second time.
                                       reloj.Stop()
                                       F.listadoArticulosInforme.txtFiltro.Text = b.Value
                                       F.listadoArticulosInforme.btnAceptar.PerformClick()
                                   End Sub
            reloj.Start()
            c.buscar.PerformClick()
            Assert.Equal(b.Value, c.combo.Text)
            Dialogos.Responder(Sub() c.informe.PerformClick())
            Assert.Equal(b.Key, Filas(c.grid).Single()("idProducto"))
            ' FindForm gets the report form that holds the grid, so it closes before the next item
            ' opens its own report.
            CType(c.grid.FindForm(), Form).Close()
        Next
        i.Close()
    End Sub

    <Fact>
    Public Sub CantidadVaciaSeRechazaSinGuardar()
        Dim a = Articulo()
        ' procedencia is a shared field that is normally set by the list form. It is set here
        ' because the form is opened directly.
        frmInfoEntrada.procedencia = "Entradas"
        F.frmInfoEntrada.Show()
        F.frmInfoEntrada.txtCantidad.Text = ""
        Assert.Equal({"Por favor complete los datos obligatorios"}, Dialogos.Responder(Sub() F.frmInfoEntrada.btnAceptar.PerformClick()))
        Assert.True(F.frmInfoEntrada.Visible)
        ' The stock is still 0, so the rejected quantity changed nothing.
        Assert.Equal(0, CInt(Conexion.cantidadProductoActual(a.Key)))
        F.frmInfoEntrada.Close()
    End Sub

    ' frmArticulos leaves Usuario.filtro at 0-3; frmSalidas' combo has two items.
    <Fact>
    Public Sub FiltroDeArticulosFueraDeRangoAbreSalidasPorArticulo()
        ' A value of 3 is past the last index of the two-item combo in frmSalidas.
        Usuario.filtro = 3
        Dim fallo As Exception = Nothing
        Dim h As Threading.ThreadExceptionEventHandler = Sub(o, e) fallo = e.Exception
        ' The handler is attached only around the click, so it catches just the exceptions raised
        ' while the form opens.
        AddHandler Application.ThreadException, h
        F.frmPrincipal.btnSalidas.PerformClick()
        RemoveHandler Application.ThreadException, h
        Assert.Null(fallo)
        Assert.Equal("Articulo", F.frmSalidas.ComboBox1.Text)
        Assert.True(F.frmSalidas.txtFiltro.Visible)
        F.frmSalidas.Close()
    End Sub

    <Fact>
    Public Sub SinPermisosSalidasOcultaNuevoEImprimir()
        Dim a = Articulo()
        Conexion.insertarVenta(a.Key, 1)
        ' A value of 0 denies the permission. Finally puts -1 back even if an assert fails, so
        ' later tests keep full rights.
        Permisos.crearSalida = 0 : Permisos.imprimirSalidas = 0
        Try
            F.frmPrincipal.btnSalidas.PerformClick()
            Assert.Single(Filas(F.frmSalidas.dgvArticulos))
            ' With Or, the assert passes only when all three values are False.
            Assert.False(F.frmSalidas.btnNuevo.Visible Or F.frmSalidas.btnImprimir.Visible Or F.frmSalidas.ntsImprimir.Enabled)
            F.frmSalidas.Close()
        Finally
            Permisos.crearSalida = -1 : Permisos.imprimirSalidas = -1
        End Try
    End Sub

End Class
