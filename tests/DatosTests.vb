Imports System.Data
Imports System.Drawing
Imports MinoDor
Imports Xunit

' El camino de datos de cada trabajo, por las funciones de Conexion contra el stand-in de SQL Server
' (ajustes por defecto del programa). Cada prueba crea sus propias filas con nombres únicos.
Public Class DatosTests

    Private ReadOnly sufijo As String = Guid.NewGuid().ToString("N").Substring(0, 10)

    Private Shared Function Tabla(ByVal dgv As DataGridView) As DataTable
        Return CType(dgv.DataSource, DataTable)
    End Function

    ' Tipos: alta, nombre repetido rechazado con aviso, lista, filtro, renombrar y eliminar.
    <Fact>
    Public Sub TipoSeInsertaListaFiltraRenombraYElimina()
        Dim nombre = "Tipo " & sufijo
        Dim avisos = Dialogos.Responder(
            Sub()
                Dim dgv As New DataGridView
                Assert.True(Conexion.insertarTipo(nombre, "Si"))
                Assert.False(Conexion.insertarTipo(nombre.ToUpper(), "Si"))

                Conexion.listaTipos(dgv)
                Assert.Contains(Tabla(dgv).Rows.Cast(Of DataRow), Function(r) CStr(r("Nombre")) = nombre)
                Conexion.FiltrarTipos(dgv, "tipo " & sufijo)
                Dim idTipo = CInt(Assert.Single(Tabla(dgv).Rows.Cast(Of DataRow))("No."))

                Assert.True(Conexion.modificarTipo(idTipo, "Otro " & sufijo))
                Conexion.FiltrarTipos(dgv, "Otro " & sufijo)
                Assert.Equal(idTipo, CInt(Assert.Single(Tabla(dgv).Rows.Cast(Of DataRow))("No.")))

                Assert.True(Conexion.eliminarTipo(idTipo))
                Conexion.FiltrarTipos(dgv, "Otro " & sufijo)
                Assert.Empty(Tabla(dgv).Rows)
            End Sub)
        Assert.Contains("ya existe", Assert.Single(avisos))
    End Sub

    ' Artículos: el alta se lista con el nombre de su tipo, presentación y ubicación, en su empresa.
    <Fact>
    Public Sub ArticuloSeListaConSusUniones()
        Dim avisos = Dialogos.Responder(
            Sub()
                Dim idArticulo = NuevoArticulo(sufijo)
                Dim dgv As New DataGridView
                Conexion.listaProductos(dgv)
                Dim fila = Assert.Single(Tabla(dgv).Rows.Cast(Of DataRow))
                Assert.Equal(idArticulo, CInt(fila("No.")))
                Assert.Equal("Tipo " & sufijo, CStr(fila("Tipo")))
                Assert.Equal("Pres " & sufijo, CStr(fila("Presentacion")))
                Assert.Equal("Ubic " & sufijo, CStr(fila("Ubicacion")))
                Assert.Equal(10, CInt(fila("Cantidad")))
            End Sub)
        Assert.Empty(avisos)
    End Sub

    ' Entrada (+5) y salida (-3): existencias, consultas por periodo del día y estadísticas (top 5, por mes).
    <Fact>
    Public Sub EntradaYSalidaMuevenExistenciasYSeVenEnPeriodoYEstadisticas()
        Dim avisos = Dialogos.Responder(
            Sub()
                Dim idArticulo = NuevoArticulo(sufijo)
                Dim dgv As New DataGridView
                Assert.True(Conexion.insertarCompra(idArticulo, 5))
                Assert.True(Conexion.insertarVenta(idArticulo, 3))
                Assert.Equal(12, CInt(Conexion.cantidadProductoActual(idArticulo)))

                Conexion.entradasPeriodo(dgv, Today, Today)
                Dim entrada = Assert.Single(Tabla(dgv).Rows.Cast(Of DataRow))
                Assert.Equal(idArticulo, CInt(entrada("idProducto")))
                Assert.Equal(5, CInt(entrada("cantidad")))
                Conexion.salidasPeriodo(dgv, Today, Today)
                Dim salida = Assert.Single(Tabla(dgv).Rows.Cast(Of DataRow))
                Assert.Equal(3, CInt(salida("cantidad")))
                Assert.Equal(Today, CDate(salida("fechaVenta")).Date)

                ' Nombres cruzados del original: ArticulosMasEntradas lee venta, ArticulosMasSalidas lee compra.
                Conexion.ArticulosMasEntradas(dgv)
                Assert.Equal(3, CInt(Assert.Single(Tabla(dgv).Rows.Cast(Of DataRow))("Cantidad")))
                Conexion.ArticulosMasSalidas(dgv)
                Assert.Equal(5, CInt(Assert.Single(Tabla(dgv).Rows.Cast(Of DataRow))("Cantidad")))
                Conexion.EntradasMes(dgv)
                Dim mes = Assert.Single(Tabla(dgv).Rows.Cast(Of DataRow))
                Assert.Equal({Today.Year, Today.Month, 5}, {CInt(mes("Año")), CInt(mes("Mes")), CInt(mes("Total"))})
                Conexion.salidasMes(dgv)
                Assert.Equal(3, CInt(Assert.Single(Tabla(dgv).Rows.Cast(Of DataRow))("Total")))
            End Sub)
        Assert.Empty(avisos)
    End Sub

    ' Inicio de sesión: los 42 permisos del perfil 1 (Administrador) se leen como -1, es decir = True.
    <Fact>
    Public Sub PermisosDelAdministradorSeCarganComoTrue()
        Dim avisos = Dialogos.Responder(
            Sub()
                For formulario = 1 To 42
                    Dim permitir As Integer = 0
                    Conexion.cargarPermisos(1, formulario, permitir)
                    Assert.True(permitir = True, "formulario " & formulario & ": " & permitir)
                Next
            End Sub)
        Assert.Empty(avisos)
    End Sub

    ' Arranque: verificarBaseDatos encuentra bdSIGORPROD.
    <Fact>
    Public Sub BaseDeDatosSeEncuentra()
        Dim ajustes = MinoDor.My.MySettings.Default
        Assert.Equal("1", CStr(Conexion.verificarBaseDatos(ajustes.Integridad, ajustes.Servidor, ajustes.User, ajustes.Password)))
    End Sub

End Class
