Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Public Class frmEntradasPeriodo
    Dim pagina As Integer
    Dim documento As PrintPageEventArgs
    Dim dato As Integer = 0
    Dim paginasF As Integer = 1
    ''' <summary>
    ''' These Shared fields keep one value across all instances of this form and are read during
    ''' PrintPage.
    ''' </summary>
    Public Shared limiteTotal As Integer
    Public Shared conFoto As Boolean = False
    Public Shared titulo As String
    Dim y As Integer
    Dim totalPaginas As Integer
    Dim totalVentas As Integer = 0
    Public Shared codigo As Integer
    Public Shared nombre As String
    Public Shared fechaInicio As Date
    Public Shared fechaFinal As Date

    ' * * * * * * * * * * * * * * * * *  Cargar Formulario * * * * * * * * * * * * * * * * * * * * * * * * * * *

    Private Sub frmInformeCodigodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The grid is never shown. It only holds the report rows, so it must be filled before Load
        ' runs.
        For i As Integer = 0 To dgvProductos.Rows.Count - 1
            totalVentas += dgvProductos.Item(4, i).Value
        Next
        ' Leemos los datos de la empresa
        ObtenerInfoEmpresa(Usuario.idEmpresa)
        ' Rows.Count includes the blank new row the grid keeps by default, so limiteTotal counts
        ' only the data rows.
        limiteTotal = dgvProductos.Rows.Count - 1

        y = 185
        pagina = 0

        ' Asignamos el valor del TrackBar a la etiqueta de valor del Zoom
        lblValor.Text = TrackBar1.Value & "%"

        ' Cambiamos la pagina inicio de la visualizacion preliminar
        PrintPreviewControl1.StartPage = 0

        ' Le asignamos un porcentaje de zoom cuando se carga el reporte
        PrintPreviewControl1.Zoom = 0.45

        ' Le mandamos false al botones que cambian de pagina del preview
        btnPagAnt.Enabled = False
        btnPrimPag.Enabled = False

        ' Desabilitar botones
        If TrackBar1.Value = TrackBar1.Maximum Then
            btnMas.Enabled = False
        Else
            btnMas.Enabled = True
        End If

        If TrackBar1.Value = TrackBar1.Minimum Then
            btnMenos.Enabled = False
        Else
            btnMenos.Enabled = True
        End If
    End Sub

    ' * * * * * * * * * * * * * * * * * * Evento PrintPage * * * * * * * * * * * * * * * * * * * * * * * * * * *

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
                                        ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
                                        Handles PrintDocument1.PrintPage

        ' escribir draws through documento, not through its own e parameter, so documento must
        ' hold the current page's arguments before escribir is called.
        documento = e

        ' Si se activa esto se imprimen todas las paginas
        documento.HasMorePages = True
        ' pagina counts pages rendered in the current pass. The NumericUpDown maximum grows with
        ' it, so page selection cannot go past the rendered pages.
        pagina += 1

        ' Guarda el total de paginas en el NumericUpDown1
        NumericUpDown1.Maximum = pagina

        '----------------------------Dibujar Filas------------------------------------

        ' Si el dato mas filasInformes es menor que limiteTotal
        If dato + filasInformes < limiteTotal Then
            ' Enviamos al metodo escribir() el e, que es el evento, el total de filas que debemos imprimir
            e.HasMorePages = escribir(e, dato, dato + filasInformes)
        Else
            ' Enviamos al metodo escribir() el e, que es el evento, el total de filas que debemos imprimir
            e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato))
        End If
        ' escribir leaves dato at limite - 1, so this increment makes the next page start at
        ' limite. For example, with 3 rows per page, page 1 draws rows 0 to 2, escribir sets dato
        ' to 2, and this line moves it to 3.
        dato += 1

        'Actualizar a flase cuando llegue al final
        If paginasF = pagina Then
            'Variabl documento recibe a e (documento con esto se imprimio el informe, tiene las propiedades e eventos del objeto de tipo printdocument con el cual se imprime)
            documento.HasMorePages = False
        End If

        '-----------------------Dibuja Encabezado-------------------------------------

        crearEncabezado(documento, pagina)

        ''--------------------Dibuja Pie de Pagina--------------------

        Dim fechaI As String = fechaInicio.Day & "/" & fechaInicio.Month & "/" & fechaInicio.Year
        Dim fechaF As String = fechaFinal.Day & "/" & fechaFinal.Month & "/" & fechaFinal.Year

        ' This line is drawn at y 170, between the header and the first row at 230.
        Using fuenteTitulo As New Font("Lucida Bright", 12, FontStyle.Bold)
        documento.Graphics.DrawString("Entradas desde " & fechaI & " hasta " & fechaF & "      Total: " & totalVentas, _
                                        fuenteTitulo, _
                                        Brushes.Black, _
                                        30, 170)
        End Using

    End Sub

    ' * * * * * * * * * * * * * * * * * * * **   Funcion Escribir   * * * * * * * * * * * * * * * * * * * * *

    Function escribir(ByRef e As PrintPageEventArgs, _
                           ByVal valor As Integer, _
                           ByVal limite As Integer)
        ' Devuelve false cuando ya no hay paginas que imprimir
        Dim retorna As Boolean = limite < limiteTotal

        ' Asiganar posicion inicial
        y = 230

        ' Tomamos los datos desde el valor hasta el limite
        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        For i As Integer = valor To limite - 1

            '--------------Dibujar Cuerpo---------------------

            'Nombre del articulo 
            documento.Graphics.DrawString("Articulo No. " & dgvProductos.Item(0, i).Value & _
                                          "    Cod. Barras: " & dgvProductos.Item(1, i).Value & _
                                          "   Nombre: " & dgvProductos.Item(2, i).Value, _
                                            fuente, _
                                            Brushes.Black, _
                                            30, _
                                            y)

            documento.Graphics.DrawString("Tipo: " & dgvProductos.Item(3, i).Value & _
                                          "    Presentacion: " & dgvProductos.Item(7, i).Value & _
                                          "   Ubicacion: " & dgvProductos.Item(9, i).Value, _
                                            fuente, _
                                            Brushes.Black, _
                                            30, _
                                            y + 25)

            documento.Graphics.DrawString("Fecha de Entrada: " & dgvProductos.Item(5, i).Value & _
                                          "    Cantidad: " & dgvProductos.Item(4, i).Value & _
                                          "    Descripcion: " & dgvProductos.Item(6, i).Value, _
                                            fuente, _
                                            Brushes.Black, _
                                            30, _
                                            y + 50)

            '---------------------Dibujar Foto------------------------
            If conFoto Then
                ' The photo is 78 by 78 at x 720, starting 5 units above the row text. It is
                ' looked up by the article number in column 0.
                Using flujo As IO.Stream = Usuario.ObtenerImagenArticulo(dgvProductos.Item(0, i).Value), imagen As Image = Image.FromStream(flujo)
                    documento.Graphics.DrawImage(imagen, _
                                            720, _
                                            y - 5, 78, 78)
                End Using
            End If

            '--------------Dibujar Linea Divisora---------------------
            documento.Graphics.DrawLine(Pens.Black, 30, y + 80, 800, y + 80)
            ' Each record takes 100 units: text at +0, +25 and +50 and the divider at +80. Rows
            ' start at 230, so the third record on a page starts at 430.
            y += 100

            ' Reaching the last data row makes escribir return False, which ends the page
            ' sequence.
            If i = limiteTotal - 1 Then
                retorna = False
            End If
        Next
        End Using
        dato = limite - 1
        paginasF += 1
        Return retorna
    End Function
    ' * * * * * * * * * * * * * * * * * * * * Botones para cambiar de pagina * * * * * * * * * * * * * * * * * * *

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        PrintPreviewControl1.StartPage -= 1

    End Sub

    Private Sub PrintPreviewControl1_StartPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.StartPageChanged
        ' Desabilitar botones para cambiar de pagina
        If PrintPreviewControl1.StartPage = 0 Then
            btnPagAnt.Enabled = False
            btnPrimPag.Enabled = False
        Else
            btnPagAnt.Enabled = True
            btnPrimPag.Enabled = True
        End If

        ' StartPage is 0-based, so the last page index is pagina - 1. pagina is the page count
        ' from the latest render.
        If PrintPreviewControl1.StartPage = pagina - 1 Then
            btnPagSig.Enabled = False
            btnUltPag.Enabled = False
        Else
            btnPagSig.Enabled = True
            btnUltPag.Enabled = True
        End If

        ' Cambiar valor del NumericUpDown1
        NumericUpDown1.Value = PrintPreviewControl1.StartPage + 1

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagSig.Click
        PrintPreviewControl1.StartPage += 1

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' NumericUpDown1 is 1-based and StartPage is 0-based. StartPageChanged writes the same
        ' value back, and ValueChanged does not fire again when the value is unchanged.
        PrintPreviewControl1.StartPage = NumericUpDown1.Value - 1
    End Sub

    ' * * * * * * * * * * * * * * * * * * * * Botones para Zoom * * * * * * * * * * * * * * * * * * * * * * * *

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMas.Click
        ' A TrackBar value outside 0..20 throws. The plus and minus buttons are disabled at each
        ' end to stay inside that range.
        TrackBar1.Value += 1
    End Sub

    Private Sub btnMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenos.Click
        TrackBar1.Value -= 1
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged

        'Operación que aumenta el Zoom
        Try
            ' Value 1 gives 1/1.3 + 0.1 ≈ 0.87, and 20 gives 20/20.3 + 0.1 ≈ 1.09. Value 0 gives
            ' 0.1, which the "0%" branch below replaces with 0.5.
            PrintPreviewControl1.Zoom = (TrackBar1.Value / (TrackBar1.Value + 0.3)) + 0.1
        Catch ex As Exception
        End Try

        If TrackBar1.Value = TrackBar1.Maximum Then
            btnMas.Enabled = False
        Else
            btnMas.Enabled = True
        End If

        If TrackBar1.Value = TrackBar1.Minimum Then
            ' Minimum is 0 here, so this assignment does not change the value and raises no second
            ' ValueChanged.
            TrackBar1.Value = 0
            btnMenos.Enabled = False
        Else
            btnMenos.Enabled = True
        End If

        ' The label shows 10% per step and not the actual zoom. For example, value 5 reads "50%"
        ' while Zoom is about 1.04.
        lblValor.Text = TrackBar1.Value * 10 & "%"

        'Condición para corregir el zoom
        If lblValor.Text = "0%" Then
            PrintPreviewControl1.Zoom = 0.5
        End If
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

    End Sub

    Private Sub btnPrimPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimPag.Click
        PrintPreviewControl1.StartPage = 0
    End Sub

    Private Sub btnUltPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltPag.Click
        PrintPreviewControl1.StartPage = pagina
    End Sub

    Private Sub btn1Pag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1Pag.Click
        ' sets the page view to one page
        PrintPreviewControl1.Columns = 1
        PrintPreviewControl1.Rows = 1

        'Zoom
        PrintPreviewControl1.Zoom = 0.45
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' sets the page view to four pages
        PrintPreviewControl1.Columns = 2
        ' Four pages share the preview area, so the zoom drops to 0.2.
        PrintPreviewControl1.Rows = 2

        'Zoom
        PrintPreviewControl1.Zoom = 0.2

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' pagina, dato, paginasF and y carry over from the last render, which the preview already
        ' used. They must be reset before every Print call or the output starts partway through.
        Try
            ' Resetear
            pagina = 0
            y = 185
            dato = 0
            paginasF = 1

            PrintDialog1.Document = PrintDocument1
            If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Asigna impresora selecionada al printdocument1
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                Dim copias As Integer = PrintDialog1.PrinterSettings.Copies
                PrintDocument1.PrinterSettings.Copies = 1
                ' Repetir impresion por el numero de copias
                For i As Integer = 1 To copias
                    ' Resetear
                    pagina = 0
                    y = 185
                    dato = 0
                    paginasF = 1

                    ' Imprimir
                    PrintDocument1.PrintController = New ControladorImpresion
                    PrintDocument1.Print()
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' EndPrint also fires after the preview renders, so this records the page count of
        ' whichever render ran last.
        totalPaginas = NumericUpDown1.Maximum
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' sets the page view to two pages
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1

        'Zoom
        PrintPreviewControl1.Zoom = 0.45
    End Sub
End Class
