' Lays out the product grid dgvProductos as a paged, columned listing and drives both an on-screen
' preview and real printing from it. PrintPage draws the heading and column titles and calls
' escribir for the rows. The counters pagina, dato and paginasF are shared form state that carries
' the current page and next row from one page to the next. Each print run resets them first. The
' other handlers move the preview between pages and change its zoom and layout, keeping the
' navigation buttons enabled only where a move is possible.
Imports System.Drawing.Printing

Public Class frmInformeListadoArticulos
    ''' <summary>
    ''' Pages produced so far in the current render, so after a full render it holds the total page
    ''' count.
    ''' </summary>
    Dim pagina As Integer
    Dim documento As PrintPageEventArgs
    ''' <summary>
    ''' Index of the first grid row for the next page.
    ''' </summary>
    Dim dato As Integer = 0
    Dim paginasF As Integer = 1
    ''' <summary>
    ''' One less than the grid's row count, so rows 0 to limiteTotal - 1 are listed.
    ''' </summary>
    Public Shared limiteTotal As Integer
    Public Shared titulo As String
    Dim y As Integer
    Dim totalPaginas As Integer
    Public Shared codigo As Integer
    Public Shared nombre As String

    Private Sub frmInformeCodigodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ObtenerInfoEmpresa(idEmpresa)
        ' The row limit is read once at load, so rows added to the grid later are not printed.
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

    ''' <summary>
    ''' With a page size of 10 and limiteTotal = 25, pages draw rows 0-9, 10-19 and then 20-24,
    ''' where the short last slice comes from the Else branch.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        documento = e
        documento.HasMorePages = True 'Asignamos true para indicar que hay una nueva página
        pagina = pagina + 1
        ' The page spinner's upper bound grows with every rendered page, so it ends equal to the
        ' page count.
        NumericUpDown1.Maximum = pagina
        If dato + filas < limiteTotal Then
            ' Returns True while rows remain after this slice, which makes the print system
            ' request another page.
            e.HasMorePages = escribir(e, dato, dato + Informes.filas) ' Invocamos al método que se encargará de escribir las instrucciones a imprimir
        Else
            e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato)) 'Invocamos al método que se encargará de escribir las instrucciones a imprimir
        End If

        ' escribir leaves dato one below its slice end, so this step moves it onto the first row
        ' of the next page.
        dato += 1

        If paginasF = pagina Then documento.HasMorePages = False

        crearEncabezado(documento, pagina)

        Using fuenteTitulo As New Font("Lucida Bright", 15, FontStyle.Bold), fuenteColumna As New Font("Lucida Bright", 10, FontStyle.Bold)
        With documento.Graphics()
            'Titulo en Mayusculas
            .DrawString("Listado de Articulos - " & dgvProductos.Rows.Count - 1, fuenteTitulo, Brushes.Black, 30, 170) 'titulo del grafico
            .DrawString("No.", fuenteColumna, Brushes.Black, 30, 200) 'titulo del grafico
            .DrawString("Cod. Barras", fuenteColumna, Brushes.Black, 70, 200) 'titulo del grafico
            .DrawString("Nombre", fuenteColumna, Brushes.Black, 175, 200) 'titulo del grafico
            .DrawString("Presentacion", fuenteColumna, Brushes.Black, 390, 200) 'titulo del grafico
            .DrawString("Tipo", fuenteColumna, Brushes.Black, 530, 200) 'titulo del grafico
            .DrawString("Ubicacion", fuenteColumna, Brushes.Black, 630, 200) 'titulo del grafico
            .DrawString("Cantidad", fuenteColumna, Brushes.Black, 730, 200) 'titulo del grafico
        End With
        End Using

    End Sub

    ''' <summary>
    ''' Draws grid rows valor to limite - 1, starting 230 units down and 30 units apart, with a rule
    ''' 20 units under each row. It returns whether rows beyond limite are left.
    ''' </summary>
    Function escribir(ByRef e As System.Drawing.Printing.PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
        ' Starts as "more rows follow" and is cleared once the final listable row is drawn, so the
        ' last page stops the job.
        Dim VComprobantes As Boolean = limite < limiteTotal

        Dim i As Integer

        y = 230

        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        With documento.Graphics()
            ' Columns 0 to 6 of each row go at fixed x positions that match the headings drawn in
            ' PrintPage.
            For i = valor To limite - 1
                .DrawString(dgvProductos.Item(0, i).Value, fuente, Brushes.Black, 30, y)
                .DrawString(dgvProductos.Item(1, i).Value, fuente, Brushes.Black, 70, y)
                .DrawString(dgvProductos.Item(2, i).Value, fuente, Brushes.Black, 175, y)
                .DrawString(dgvProductos.Item(3, i).Value, fuente, Brushes.Black, 390, y)
                .DrawString(dgvProductos.Item(4, i).Value, fuente, Brushes.Black, 530, y)
                .DrawString(dgvProductos.Item(5, i).Value, fuente, Brushes.Black, 630, y)
                .DrawString(dgvProductos.Item(6, i).Value, fuente, Brushes.Black, 730, y)
                .DrawLine(Pens.Black, 30, y + 20, 800, y + 20)
                If i = limiteTotal - 1 Then
                    VComprobantes = False
                End If

                y += 30
            Next i
        End With
        End Using

        ' PrintPage adds one right after this, so dato ends equal to limite.
        dato = limite - 1
        paginasF += 1
        Return VComprobantes

    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        PrintPreviewControl1.StartPage -= 1
    End Sub

    ''' <summary>
    ''' Enables back/first only when past page 0, and next/last only when not on the last page. The
    ''' spinner is then synced, and its ValueChanged writes back the same StartPage.
    ''' </summary>
    Private Sub PrintPreviewControl1_StartPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.StartPageChanged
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
        ' The spinner is 1-based while StartPage is 0-based.
        PrintPreviewControl1.StartPage = NumericUpDown1.Value - 1
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMas.Click
        TrackBar1.Value += 1
    End Sub

    Private Sub btnMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenos.Click
        TrackBar1.Value -= 1
    End Sub

    ''' <summary>
    ''' Each track step shows as 10% on the label. The zoom follows v / (v + 0.3) + 0.1, so step 1
    ''' gives about 0.87 and step 5 about 1.04. Step 0 is replaced with a fixed 0.5.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        ' Any error from setting the zoom is swallowed, so the label and buttons still update.
        Try
            PrintPreviewControl1.Zoom = (TrackBar1.Value / (TrackBar1.Value + 0.3) + 0.1)
        Catch ex As Exception

        End Try


        If TrackBar1.Value = TrackBar1.Maximum Then
            btnMas.Enabled = False
        Else
            btnMas.Enabled = True
        End If

        If TrackBar1.Value = TrackBar1.Minimum Then
            ' At the minimum the value is forced to 0, which gives the "0%" label and the 0.5 zoom
            ' below.
            TrackBar1.Value = 0
            btnMenos.Enabled = False
        Else
            btnMenos.Enabled = True
        End If

        lblValor.Text = (TrackBar1.Value * 10) & "%"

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
        ' pagina is the count of rendered pages.
        PrintPreviewControl1.StartPage = pagina
    End Sub

    ''' <summary>
    ''' Single-page layout, with the same zoom as the initial load.
    ''' </summary>
    Private Sub btn1Pag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1Pag.Click
        PrintPreviewControl1.Columns = 1
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' 2x2 grid of pages, with a smaller zoom so four pages fit.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 2
        PrintPreviewControl1.Zoom = 0.2
    End Sub

    ''' <summary>
    ''' The chosen copy count is replayed as separate one-copy Print calls.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            pagina = 0
            y = 185
            dato = 0
            paginasF = 1
            PrintDialog1.Document = PrintDocument1

            If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                Dim copias As Short = PrintDialog1.PrinterSettings.Copies
                PrintDocument1.PrinterSettings.Copies = 1

                Dim i As Integer

                ' The counters are reset before every copy because PrintPage continues from
                ' wherever the previous run left them.
                For i = 1 To copias
                    pagina = 0
                    y = 185
                    dato = 0
                    paginasF = 1
                    PrintDocument1.PrintController = New ControladorImpresion
                    PrintDocument1.Print()
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' Captures the page count reached in the run that just ended.
        totalPaginas = NumericUpDown1.Maximum
    End Sub

    ''' <summary>
    ''' Two pages side by side at the single-page zoom.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

End Class
