' Shows a print preview of the grid dgvProductos as a paged list of outgoing items and prints it
' on demand. Each PrintPage event draws one page: escribir writes a slice of grid rows starting at
' dato, then the company header from Informes and the column titles are added. The fields pagina,
' dato, paginasF and y carry paging state from one page event to the next, so they must be reset
' before every print run, as the print button does for each copy. The other handlers drive the
' preview control: page navigation through buttons and a numeric selector, zoom through a
' trackbar, and one-, two- or four-page layouts.
Imports System.Drawing.Printing


Public Class informeSalidas

    ''' <summary>
    ''' Count of pages rendered so far in the current run; it also bounds the page selector and
    ''' marks the last preview page.
    ''' </summary>
    Dim pagina As Integer
    ''' <summary>
    ''' Arguments of the page being drawn; escribir draws through this field, not its own parameter,
    ''' so it must be set before escribir runs.
    ''' </summary>
    Dim documento As PrintPageEventArgs
    ''' <summary>
    ''' Zero-based grid row where the next page starts.
    ''' </summary>
    Dim dato As Integer = 0
    Dim paginasF As Integer = 1
    Public Shared limiteTotal As Integer
    Public Shared titulo As String

    Private Sub frmInformeCodigodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Conexion.ObtenerInfoEmpresa(MinoDor.Usuario.idEmpresa)

        ' Number of grid rows to list, taken as the row count minus one.
        limiteTotal = dgvProductos.Rows.Count - 1

        y = 185
        pagina = 0

        lblValor.Text = TrackBar1.Value & "%"
        PrintPreviewControl1.StartPage = 0
        PrintPreviewControl1.Zoom = 0.45
        btnPagAnt.Enabled = False
        btnPrimPag.Enabled = False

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

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        documento = e
        documento.HasMorePages = True
        pagina = pagina + 1
        NumericUpDown1.Maximum = pagina


        ' A full block of Informes.filas rows when it fits below limiteTotal, otherwise only the
        ' rows left. With filas 20 and limiteTotal 45, pages cover rows 0-19, 20-39, then 40-44.
        If dato + Informes.filas < limiteTotal Then
            e.HasMorePages = escribir(e, dato, dato + Informes.filas)
        Else
            e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato))
        End If
        ' escribir left dato at limite - 1, so this increment makes the next page start exactly at
        ' limite.
        dato += 1

        If paginasF = pagina Then
            documento.HasMorePages = False
        End If

        ' Header and column titles are drawn after the rows but sit above y 230, where rows begin,
        ' so nothing overlaps.
        Informes.crearEncabezado(documento, pagina)
        Using fuenteTitulo As New Font("Lucida Bright", 15, FontStyle.Bold), fuenteColumna As New Font("Lucida Bright", 10, FontStyle.Bold)
        ' Subtraction binds tighter than &, so the title shows the row count minus one, the same
        ' value as limiteTotal.
        documento.Graphics.DrawString("Listado de Salidas - " & dgvProductos.Rows.Count - 1, fuenteTitulo, Brushes.Black, 30, 170)
        documento.Graphics.DrawString("No.", fuenteColumna, Brushes.Black, 30, 200)
        documento.Graphics.DrawString("Articulo", fuenteColumna, Brushes.Black, 90, 200)
        documento.Graphics.DrawString("Fecha Salida", fuenteColumna, Brushes.Black, 375, 200)
        documento.Graphics.DrawString("Cantidad", fuenteColumna, Brushes.Black, 650, 200)
        End Using
    End Sub

    Dim y As Integer
    Dim totalPaginas As Integer

    'Escribe las filas de una pagina
    Function escribir(ByRef e As PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
        ' True while rows remain after limite. With no rows, limite and limiteTotal are both 0,
        ' the loop is skipped and one page with only headings results.
        Dim hasMorePages As Boolean = limite < limiteTotal
        y = 230
        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        For j As Integer = valor To limite - 1
            'Escribrir en el documento  
            documento.Graphics.DrawString(dgvProductos(0, j).Value, fuente, Brushes.Black, 30, y)
            documento.Graphics.DrawString(dgvProductos(1, j).Value, fuente, Brushes.Black, 90, y)
            documento.Graphics.DrawString(dgvProductos(2, j).Value, fuente, Brushes.Black, 375, y)
            ' The quantity value is drawn at x 690, to the right of its heading at 650.
            documento.Graphics.DrawString(dgvProductos(3, j).Value, fuente, Brushes.Black, 690, y)
            documento.Graphics.DrawLine(Pens.Black, 30, y + 20, 800, y + 20)
            'Cuando es la ultima iteracion se cambia a falso, para terminar el proceso de paginar
            If j = limiteTotal - 1 Then hasMorePages = False

            y = y + 30

        Next j
        End Using
        dato = limite - 1
        paginasF += 1
        Return hasMorePages
    End Function

    'Boton de Pagina Anterior
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        PrintPreviewControl1.StartPage -= 1
    End Sub

    'Evento que controla cuando se cambia de pagina
    Private Sub PrintPreviewControl1_StartPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.StartPageChanged

        'si es la primera Pagina
        If PrintPreviewControl1.StartPage = 0 Then
            btnPagAnt.Enabled = False
            btnPrimPag.Enabled = False

        Else
            btnPagAnt.Enabled = True
            btnPrimPag.Enabled = True

        End If
        'si esta en la ultima Pagina
        If PrintPreviewControl1.StartPage = pagina - 1 Then
            btnPagSig.Enabled = False
            btnUltPag.Enabled = False

        Else
            btnPagSig.Enabled = True
            btnUltPag.Enabled = True

        End If


        ' Keeps the one-based selector in step with the shown page; its ValueChanged handler sets
        ' StartPage to this same page again.
        NumericUpDown1.Value = PrintPreviewControl1.StartPage + 1


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagSig.Click
        PrintPreviewControl1.StartPage += 1
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' The selector is one-based, StartPage zero-based.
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
            ' Zoom rises fast and then levels off: step 1 gives about 0.87, step 10 about 1.07.
            ' Exceptions from setting Zoom are ignored.
            PrintPreviewControl1.Zoom = (TrackBar1.Value / (TrackBar1.Value + 0.3)) + 0.1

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


        ' The label shows ten percent per step; at step 0 the formula above would give 0.1, so
        ' zoom is set to 0.5 instead.
        lblValor.Text = (TrackBar1.Value * 10) & "%"
        If lblValor.Text = "0%" Then
            PrintPreviewControl1.Zoom = 0.5
        End If


    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

    End Sub


    Private Sub btnPrimPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimPag.Click
        PrintPreviewControl1.StartPage = 0
    End Sub

    Private Sub btnUltPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltPag.Click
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
        ' Four pages in a 2 by 2 grid need a smaller zoom to fit.
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 2
        PrintPreviewControl1.Zoom = 0.2

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            pagina = 0
            y = 185
            dato = 0
            paginasF = 1
            PrintDialog1.Document = PrintDocument1
            If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                ' Each copy is printed as its own one-copy job with paging state reset first,
                ' because PrintPage reads and advances these fields and a later pass would
                ' otherwise begin past the last row.
                Dim copias As Integer = PrintDialog1.PrinterSettings.Copies
                PrintDocument1.PrinterSettings.Copies = 1
                Dim i As Integer

                For i = 1 To copias

                    pagina = 0
                    y = 185
                    dato = 0
                    paginasF = 1
                    PrintDocument1.PrintController = New ControladorImpresion
                    PrintDocument1.Print()

                Next i
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' Keeps the page count of the finished run, which PrintPage stored as the selector's
        ' maximum.
        totalPaginas = NumericUpDown1.Maximum
    End Sub

    Public Shared codigo As Integer
    Public Shared nombre As String


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Two pages side by side in one row.
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

End Class
