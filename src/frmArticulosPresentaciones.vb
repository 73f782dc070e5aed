' Prints and previews a report of the articles listed in dgvProductos for one presentation, three
' text lines per article, with an optional photo. The PrintPage handler draws one page per call:
' it asks escribir for a slice of grid rows, then draws the header and title. Both share the page
' counter pagina, the next-row index dato and the captured page arguments in documento. These must
' be reset before each print run, as the print button does. The navigation buttons, the page
' selector and the zoom track bar all drive PrintPreviewControl1.StartPage and Zoom.
Imports System.Drawing.Printing

Public Class frmArticulosPresentaciones
    ''' <summary>
    ''' Number of pages drawn in the current run; also the upper bound of NumericUpDown1 and the
    ''' basis for the last-page checks.
    ''' </summary>
    Dim pagina As Integer
    ''' <summary>
    ''' Page arguments captured by PrintPage; escribir draws through this field rather than through
    ''' its own e parameter.
    ''' </summary>
    Dim documento As PrintPageEventArgs
    ''' <summary>
    ''' Grid index of the first row for the next page.
    ''' </summary>
    Dim dato As Integer = 0
    Dim paginasF As Integer = 1
    ''' <summary>
    ''' When True, escribir loads and draws each article's image next to its text.
    ''' </summary>
    Public Shared conFoto As Boolean = False

    Public Shared limiteTotal As Integer
    Public Shared titulo As String

    Public Shared presentacion As String = ""

    Public Shared codigo As Integer
    Public Shared nombre As String


    Private Sub frmInformeCodigodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Inicializo la iinformacion de la empresa
        Conexion.ObtenerInfoEmpresa(Usuario.idEmpresa)

        ' The row count used for printing excludes the grid's last row; the title also reports
        ' Rows.Count - 1.
        limiteTotal = dgvProductos.Rows.Count - 1

        y = 185
        pagina = 0
        lblValor.Text = TrackBar1.Value & "%"

        'Propiedades del preview
        PrintPreviewControl1.StartPage = 0
        PrintPreviewControl1.Zoom = 0.45

        btnPagAnt.Enabled = False
        btnPrimPag.Enabled = False

        'Valido los botones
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

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        documento = e
        documento.HasMorePages = True

        ' This counter is 1-based: the first page printed sets pagina to 1.
        pagina += 1

        'Dimensiono el numeric de las impresiones
        NumericUpDown1.Maximum = pagina

        'Metodo para la ejecucion de filas
        If dato + Informes.filasInformes < limiteTotal Then
            e.HasMorePages = escribir(e, dato, dato + Informes.filasInformes)
        Else
            e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato))
        End If
        ' escribir leaves dato at limite - 1, so this increment makes the next page start at
        ' limite, the first row not yet printed.
        dato += 1
        ' escribir adds one to paginasF on every call, so this comparison only sets HasMorePages
        ' to False when that counter matches the page number.
        If paginasF = pagina Then
            documento.HasMorePages = False
        End If
        'FIn de el metodo

        'Dimensiono el encabezado
        Informes.crearEncabezado(documento, pagina)

        'Detalles del reporte
        Using fuenteTitulo As New Font("Lucida Bright", 15, FontStyle.Bold)
        ' The title is drawn at y 170, just above the first row at y 230.
        documento.Graphics.DrawString("Articulos por presentacion: " & presentacion & "      Total filas: " & dgvProductos.Rows.Count - 1, fuenteTitulo, Brushes.Black, 30, 170)
        End Using

    End Sub

    Dim y As Integer
    ''' <summary>
    ''' Draws rows valor through limite - 1 at 100-pixel steps from y 230. It returns True while
    ''' rows remain beyond limite, and False when limite reaches limiteTotal or the last printable
    ''' row was drawn.
    ''' </summary>
    Function escribir(ByRef e As System.Drawing.Printing.PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)

        Dim estado As Boolean = limite < limiteTotal
        y = 230

        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        For i As Integer = valor To limite - 1
            documento.Graphics.DrawString("Articulo No. " & dgvProductos.Item(0, i).Value & "    Cod. Barras: " & dgvProductos.Item(1, i).Value & "   Nombre: " & dgvProductos.Item(2, i).Value, fuente, Brushes.Black, 30, y)
            documento.Graphics.DrawString("Tipo: " & dgvProductos.Item(3, i).Value & "    Presentacion: " & dgvProductos.Item(6, i).Value & "   Ubicacion: " & dgvProductos.Item(8, i).Value, fuente, Brushes.Black, 30, y + 25)
            documento.Graphics.DrawString("Cantidad: " & dgvProductos.Item(4, i).Value & "    Descripcion: " & dgvProductos.Item(5, i).Value, fuente, Brushes.Black, 30, y + 50)

            'Foto
            If conFoto Then
                ' The article number in column 0 selects the image. The stream and the image are
                ' disposed once each row is drawn.
                Using flujo As System.IO.Stream = Usuario.ObtenerImagenArticulo(CInt(dgvProductos.Item(0, i).Value))
                    Using imagen As Image = Image.FromStream(flujo)
                        documento.Graphics.DrawImage(imagen, 720, y - 5, 78, 78)
                    End Using
                End Using
            End If

            documento.Graphics.DrawLine(Pens.Black, 30, y + 80, 800, y + 80)
            y += 100

            If i = limiteTotal - 1 Then
                estado = False
            End If
        Next
        End Using

        ' Moves the shared cursor for PrintPage, which adds one before the next page.
        dato = limite - 1
        paginasF = paginasF + 1

        Return estado
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        PrintPreviewControl1.StartPage -= 1
    End Sub

    ''' <summary>
    ''' Enables the back buttons only after page 0 and the forward buttons only before index pagina
    ''' - 1. It then mirrors the 0-based StartPage into the 1-based selector.
    ''' </summary>
    Private Sub PrintPreviewControl1_StartPageChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.StartPageChanged
        If PrintPreviewControl1.StartPage = 0 Then
            btnPagAnt.Enabled = False
            btnPrimPag.Enabled = False
        Else
            btnPagAnt.Enabled = True
            btnPrimPag.Enabled = True
        End If

        If PrintPreviewControl1.StartPage = pagina - 1 Then
            btnPagSig.Enabled = False
            btnUltPag.Enabled = False
        Else
            btnPagSig.Enabled = True
            btnUltPag.Enabled = True
        End If

        NumericUpDown1.Value = PrintPreviewControl1.StartPage + 1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagSig.Click
        PrintPreviewControl1.StartPage += 1
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Converts the 1-based selector value back to the 0-based StartPage, which keeps it in
        ' step with StartPageChanged.
        PrintPreviewControl1.StartPage = NumericUpDown1.Value - 1
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMas.Click
        TrackBar1.Value += 1
    End Sub

    Private Sub btnMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenos.Click
        TrackBar1.Value -= 1
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Try
            ' Zoom grows with the track value and levels off: value 1 gives 1/1.3 + 0.1 ≈ 0.87,
            ' and value 0 gives 0.1. Any exception from the Zoom setter is ignored.
            PrintPreviewControl1.Zoom = (TrackBar1.Value) / (TrackBar1.Value + (0.3)) + (0.1)
        Catch ex As Exception

        End Try

        If TrackBar1.Value = TrackBar1.Maximum Then
            btnMas.Enabled = False
        Else
            btnMas.Enabled = True
        End If
        If TrackBar1.Value = TrackBar1.Minimum Then
            TrackBar1.Value = 0
            btnMenos.Enabled = False
        Else
            btnMenos.Enabled = True
        End If

        ' The label shows ten percent per track step. A reading of 0% overrides the computed zoom
        ' with 0.5.
        lblValor.Text = TrackBar1.Value * 10 & "%"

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
        ' Jumps using the page count from the last rendering pass.
        PrintPreviewControl1.StartPage = pagina
    End Sub

    Private Sub btn1Pag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1Pag.Click
        PrintPreviewControl1.Columns = 1
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 2
        PrintPreviewControl1.Zoom = 0.2

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' Resets the shared paging state so the dialog's document starts from the first row
            ' and page.
            pagina = 0
            y = 185
            dato = 0
            paginasF = 1

            PrintDialog1.Document = Me.PrintDocument1

            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                Dim copias As Integer = PrintDialog1.PrinterSettings.Copies
                ' Copies are produced by printing the document once per requested copy. The
                ' counters are reset before each pass because PrintPage and escribir keep their
                ' progress in form fields.
                PrintDocument1.PrinterSettings.Copies = 1
                For n As Integer = 1 To copias
                    pagina = 0
                    y = 185
                    dato = 0
                    paginasF = 1
                    ' Each pass gets a new ControladorImpresion as its print controller.
                    PrintDocument1.PrintController = New ControladorImpresion
                    PrintDocument1.Print()
                Next

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try

    End Sub

    Dim totalPaginas As Integer
    Private Sub PrintDocument1_EndPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' NumericUpDown1.Maximum holds the last page number set by PrintPage, so this records the
        ' page count of the finished run.
        totalPaginas = NumericUpDown1.Maximum
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Two pages side by side in one row, at the same zoom as the single-page view.
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45

    End Sub
End Class
