Imports System.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports MinoDor
Imports Xunit

' Los trabajos que fallaban por un desliz en los formularios existentes.
Public Class ArreglosTests

    Private ReadOnly sufijo As String = Guid.NewGuid().ToString("N").Substring(0, 10)

    ' Entradas abre aunque Artículos haya dejado un filtro (0-3) que su lista de dos filtros no tiene.
    <Fact>
    Public Sub EntradasAbreConElFiltroQueDejaArticulos()
        Usuario.filtro = 3
        Dim frm = MinoDor.My.MyProject.Forms.frmEntradas
        Assert.Empty(Dialogos.Responder(Sub() frm.cargarForm()))
        Assert.Equal(0, frm.ComboBox1.SelectedIndex)
        frm.Close()
    End Sub

    ' El "Imprimir" del menú contextual de la lista hace lo que el botón Imprimir; el Imprimir de la
    ' vista previa manda luego las páginas a la impresora, a la escala del papel, y no otra vez a la vista previa;
    ' dos copias pedidas son dos copias impresas.
    <Fact>
    Public Sub ImprimirDelMenuContextualAbreElInformeQueVaALaImpresora()
        Dim formas = MinoDor.My.MyProject.Forms
        Dialogos.Responder(Sub()
                               NuevoArticulo(sufijo)
                               formas.frmPrincipal.Show()
                               formas.frmTipos.cargarForm()
                               formas.frmTipos.ntsImprimir.PerformClick()
                           End Sub)
        Assert.True(formas.informeTipos.Visible)
        Dim vistaPrevia As New List(Of Boolean)
        Dim archivo = IO.Path.Combine(IO.Path.GetTempPath(), "informeTipos" & sufijo & ".ps")
        Dim ancho, copias As Integer
        formas.informeTipos.PrintDocument1.PrinterSettings.Copies = 2
        AddHandler formas.informeTipos.PrintDocument1.BeginPrint, Sub(s, e)
                                                                    Dim ajustes = CType(s, PrintDocument).PrinterSettings
                                                                    copias += ajustes.Copies
                                                                    ajustes.PrintToFile = True : ajustes.PrintFileName = archivo
                                                                End Sub
        AddHandler formas.informeTipos.PrintDocument1.PrintPage, Sub(s, e)
                                                                   vistaPrevia.Add(CType(s, PrintDocument).PrintController.IsPreview)
                                                                   ancho = e.PageSettings.PaperSize.Width
                                                               End Sub
        Assert.Empty(Dialogos.Aceptar(Sub() formas.informeTipos.Button1.PerformClick()))
        Assert.NotEmpty(vistaPrevia)
        Assert.DoesNotContain(True, vistaPrevia)
        Assert.Equal(2, copias)
        ' En la página impresa (en puntos) las líneas del encabezado, que llegan a x 800 (centésimas de
        ' pulgada), acaban en 576 puntos, antes del borde del papel: lo que llega al borde se ha cortado.
        Dim caja = IO.File.ReadLines(archivo).First(Function(l) l.StartsWith("%%BoundingBox:")).Split(" "c)
        Assert.InRange(CInt(caja(3)), 800 * 72 \ 100, ancho * 72 \ 100 - 1)
        formas.informeTipos.Close()
    End Sub

    ' Al eliminar un artículo o una empresa, el historial guarda su nombre y su clase.
    <Fact>
    Public Sub EliminarDejaEnElHistorialElNombre()
        Dim formas = MinoDor.My.MyProject.Forms
        Dialogos.Responder(Sub()
                               NuevoArticulo(sufijo)
                               formas.frmArticulos.cargarForm()
                               formas.frmArticulos.ntsEliminar.PerformClick()
                           End Sub, DialogResult.Yes)
        Assert.Equal("Elimino el Articulo (Art " & sufijo & ")", UltimoHistorial())

        Dim empresa = Usuario.idEmpresa
        Usuario.idEmpresa = 0
        Dialogos.Responder(Sub()
                               formas.frmOpciones.Show()
                               formas.frmOpciones.ToolStripButton1.PerformClick()
                               Conexion.listarEmpresas(formas.frmOpciones.dgvEmpresas)
                               Dim fila = formas.frmOpciones.dgvEmpresas.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = empresa)
                               formas.frmOpciones.dgvEmpresas.CurrentCell = fila.Cells(1)
                               formas.frmOpciones.btnEliminarEmpresa.PerformClick()
                           End Sub, DialogResult.Yes)
        Assert.Equal("Elimino la Empresa (Empresa " & sufijo & ")", UltimoHistorial())
        formas.frmOpciones.Close()
    End Sub

    ' Páginas del informe de salidas por artículo, como las dibuja el propio formulario.
    Private Function Paginas(ByVal documento As PrintDocument) As Bitmap
        Dim vista As New PreviewPrintController
        documento.PrintController = vista
        documento.Print()
        Return New Bitmap(vista.GetPreviewPageInfo()(0).Image)
    End Function

    Private Function Franja(ByVal pagina As Bitmap, ByVal desde As Integer, ByVal hasta As Integer) As String
        Dim escala = pagina.Width / 850.0
        Dim texto As New System.Text.StringBuilder
        For y = CInt(desde * escala) To CInt(hasta * escala)
            For x = 0 To pagina.Width - 1
                texto.Append(pagina.GetPixel(x, y).ToArgb()).Append(","c)
            Next
        Next
        Return texto.ToString()
    End Function

    ' El informe de salidas por artículo, abierto como lo abre frmInformes.
    Private Function Informe(ByVal idArticulo As Integer) As Bitmap
        Dim frm As New frmSalidasArticulo
        Conexion.salidasArticulo(frm.dgvProductos, idArticulo)
        frmSalidasArticulo.nombreArticulo = "Art " & sufijo
        frm.Show()
        Informe = Paginas(frm.PrintDocument1)
        frm.Close()
    End Function

    ' Informe de salidas por artículo: la presentación sale de su columna y el total suma las cantidades.
    <Fact>
    Public Sub InformeDeSalidasImprimePresentacionYTotal()
        Dim antes, despues As Bitmap
        Dialogos.Responder(Sub()
                               Dim idArticulo = NuevoArticulo(sufijo)
                               Conexion.insertarVenta(idArticulo, 2)
                               Conexion.insertarVenta(idArticulo, 3)
                               antes = Informe(idArticulo)
                               Conexion.modificarPresentacion(Id("Presentacion", "presentacion", "Pres " & sufijo), "Otra " & sufijo)
                               despues = Informe(idArticulo)
                           End Sub)
        Assert.NotEqual(Franja(antes, 250, 275), Franja(despues, 250, 275))

        Dim titulo As New PrintDocument
        AddHandler titulo.PrintPage, Sub(s, e) e.Graphics.DrawString("Salidas de Art " & sufijo & "   Total: 5", New Font("Lucida Bright", 15, FontStyle.Bold), Brushes.Black, 30, 170)
        Assert.Equal(Franja(Paginas(titulo), 165, 200), Franja(antes, 165, 200))
    End Sub

End Class
