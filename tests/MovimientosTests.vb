Imports Xunit
Imports MinoDor

' Jobs 13, 14, 17 and 18: goods in and out (frmEntradas, frmSalidas, frmInfoEntrada) and the
' article picker of frmInformes. Need the SQL Server stand-in and a display.
Public Class MovimientosTests
    Const OK = "Datos guardados correctamente"

    Private Shared ReadOnly Property F As MinoDor.My.MyProject.MyForms
        Get
            Return MinoDor.My.MyProject.Forms
        End Get
    End Property

    ' Each test works in a company of its own, so the lists hold only its rows.
    Public Sub New()
        Usuario.idEmpresa = New Random().Next(100000, Integer.MaxValue)
        Usuario.filtro = 0
    End Sub

    ' A new article with stock 0 in the current company; returns its id and name.
    Private Shared Function Articulo() As KeyValuePair(Of Integer, String)
        Dim n = "A" & Guid.NewGuid().ToString("N").Substring(0, 10)
        Conexion.insertarTipo(n, "No") : Conexion.insertarPresentacion(n, "No") : Conexion.insertarUbicacion(n)
        Dim id = Function(t As String) Conexion.ObtenerIDColumna("id" & t, "nombre" & t, t, n)
        Dim foto As New PictureBox With {.Image = MinoDor.My.Resources.sinImagen}
        Assert.True(Conexion.insertarProducto(n, n, id("Tipo"), 0, "", id("Presentacion"), foto, "", id("Ubicacion"), Usuario.idEmpresa))
        Return New KeyValuePair(Of Integer, String)(Conexion.ObtenerIDColumna("idProducto", "nombreProducto", "producto", n), n)
    End Function

    Private Shared Function Filas(ByVal g As DataGridView) As DataRow()
        Return CType(g.DataSource, DataTable).Rows.Cast(Of DataRow).ToArray()
    End Function

    ' Nuevo of the list, then quantity and Guardar in frmInfoEntrada; returns the message texts.
    Private Shared Function Registrar(ByVal nuevo As Button, ByVal cantidad As String) As List(Of String)
        nuevo.PerformClick()
        F.frmInfoEntrada.txtCantidad.Text = cantidad
        Return Dialogos.Responder(Sub() F.frmInfoEntrada.btnAceptar.PerformClick())
    End Function

    <Fact>
    Public Sub EntradaSumaALaExistenciaYVuelveAEntradas()
        Dim a = Articulo()
        F.frmEntradas.Show()
        Assert.Equal({OK}, Registrar(F.frmEntradas.btnNuevo, "10"))
        Assert.Equal(10, CInt(Conexion.cantidadProductoActual(a.Key)))
        Assert.Equal(a.Value, Filas(F.frmEntradas.dgvArticulos).Single()("Articulo"))
        F.frmEntradas.Close()
    End Sub

    <Fact>
    Public Sub SalidaRestaSeListaFiltraEImprime()
        Dim a = Articulo()
        Conexion.insertarCompra(a.Key, 10)
        F.frmSalidas.Show()
        Assert.Equal({OK}, Registrar(F.frmSalidas.btnNuevo, "3"))
        Dim s = F.frmSalidas
        Assert.Equal(7, CInt(Conexion.cantidadProductoActual(a.Key)))
        Assert.Equal(a.Value, Filas(s.dgvArticulos).Single()("Articulo"))
        s.txtFiltro.Text = "x" & a.Value
        Assert.Empty(Filas(s.dgvArticulos))
        Assert.False(s.btnImprimir.Visible)
        s.ComboBox1.SelectedIndex = 1
        s.DateTimePicker1.Value = Today.AddDays(-1)
        Assert.Empty(Filas(s.dgvArticulos))
        s.DateTimePicker1.Value = Today
        Assert.Single(Filas(s.dgvArticulos))
        s.btnImprimir.PerformClick()
        Assert.True(F.informeSalidas.Visible)
        Assert.Equal(a.Value, Filas(F.informeSalidas.dgvProductos).Single()("Articulo"))
        F.informeSalidas.Close()
    End Sub

    <Fact>
    Public Sub ElSelectorPoneElArticuloEnElComboDelInforme()
        Dim a = Articulo(), b = Articulo()
        Conexion.insertarVenta(b.Key, 2) : Conexion.insertarCompra(b.Key, 4)
        F.frmInformes.Show()
        For Each caso In {New With {.tab = 6, .boton = F.frmInformes.Button8, .combo = F.frmInformes.cbArticulosSalidas},
                          New With {.tab = 8, .boton = F.frmInformes.Button10, .combo = F.frmInformes.cbArticulosEntradas}}
            F.frmInformes.TabControl1.SelectedIndex = caso.tab
            Assert.Equal(a.Value, caso.combo.Text)
            Dim reloj As New Timer With {.Interval = 50}
            AddHandler reloj.Tick, Sub()
                                       If Not F.listadoArticulosInforme.Visible Then Exit Sub
                                       reloj.Stop()
                                       F.listadoArticulosInforme.txtFiltro.Text = b.Value
                                       F.listadoArticulosInforme.btnAceptar.PerformClick()
                                   End Sub
            reloj.Start()
            caso.boton.PerformClick()
            Assert.Equal(b.Value, caso.combo.Text)
        Next
        F.frmInformes.btnSalidasArticulo.PerformClick()
        Assert.Equal(b.Key, Filas(F.frmSalidasArticulo.dgvProductos).Single()("idProducto"))
        F.frmInformes.btnEntradasArticulos.PerformClick()
        Assert.Equal(b.Key, Filas(F.frmEntradasArticulo.dgvProductos).Single()("idProducto"))
        F.frmInformes.Close()
    End Sub

    <Fact>
    Public Sub CantidadVaciaSeRechazaSinGuardar()
        Dim a = Articulo()
        frmInfoEntrada.procedencia = "Entradas"
        F.frmInfoEntrada.Show()
        F.frmInfoEntrada.txtCantidad.Text = ""
        Assert.Equal({"Por favor complete los datos obligatorios"}, Dialogos.Responder(Sub() F.frmInfoEntrada.btnAceptar.PerformClick()))
        Assert.True(F.frmInfoEntrada.Visible)
        Assert.Equal(0, CInt(Conexion.cantidadProductoActual(a.Key)))
        F.frmInfoEntrada.Close()
    End Sub

    ' frmArticulos leaves Usuario.filtro at 0-3; frmSalidas' combo has two items.
    <Fact>
    Public Sub FiltroDeArticulosFueraDeRangoAbreSalidasPorArticulo()
        Usuario.filtro = 3
        F.frmSalidas.Show()
        Assert.Equal("Articulo", F.frmSalidas.ComboBox1.Text)
        Assert.True(F.frmSalidas.txtFiltro.Visible)
        F.frmSalidas.Close()
    End Sub

    <Fact>
    Public Sub SinPermisosSalidasOcultaNuevoEImprimir()
        Dim a = Articulo()
        Conexion.insertarVenta(a.Key, 1)
        Permisos.crearSalida = 0 : Permisos.imprimirSalidas = 0
        Try
            F.frmSalidas.Show()
            Assert.Single(Filas(F.frmSalidas.dgvArticulos))
            Assert.False(F.frmSalidas.btnNuevo.Visible Or F.frmSalidas.btnImprimir.Visible Or F.frmSalidas.ntsImprimir.Enabled)
            F.frmSalidas.Close()
        Finally
            Permisos.crearSalida = -1 : Permisos.imprimirSalidas = -1
        End Try
    End Sub

End Class
