' Builds and previews a printed report of one article's stock entries from the rows of
' dgvProductos. Load sums the quantities and sets the row limit. Each PrintPage pass then calls
' escribir, which draws one page of entries and advances the shared cursor dato. The counters
' pagina, dato, y and paginasF carry state between page events, so they must be reset before every
' rendering pass. The remaining handlers drive the preview control's paging, layout and zoom, and
' send the document to a printer.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing

Public Class frmEntradasArticulo
    ''' <summary>
    ''' When True, escribir also draws each article's picture at the right edge of its entry.
    ''' </summary>
    Public Shared conFoto As Boolean = False
    Dim pagina As Integer
    Dim documento As PrintPageEventArgs
    ''' <summary>
    ''' Index of the first grid row to draw on the next page; escribir and PrintPage together move
    ''' it forward one page at a time.
    ''' </summary>
    Dim dato As Integer = 0
    Dim paginasF As Integer = 1
    ''' <summary>
    ''' Exclusive upper bound on the row indexes drawn, set in Load to the grid's row count minus
    ''' one.
    ''' </summary>
    Public Shared limiteTotal As Integer
    Public Shared titulo As String
    Dim y As Integer
    Dim totalPaginas As Integer

#Region "Propiedades Etiquetas"

    Public Shared codigo As Integer
    Public Shared nombre As String
    Public Shared nombreArticulo As String

#End Region

    ''' <summary>
    ''' Sum of column 4 (the quantity column printed as "Cantidad"), shown in the report title.
    ''' </summary>
    Dim totalCompras As Integer = 0

    Private Sub frmInformeCodigodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each cell value is added to the Integer total, so every row in the column is expected to
        ' hold a number.
        For i = 0 To dgvProductos.Rows.Count - 1
            totalCompras += dgvProductos.Item(4, i).Value
        Next
        Conexion.ObtenerInfoEmpresa(Usuario.idEmpresa)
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
    ''' Runs once per page. The page count is kept in pagina and mirrored into
    ''' NumericUpDown1.Maximum, so the page spinner can never pass the last page rendered.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        documento = e
        documento.HasMorePages = True
        pagina += 1
        NumericUpDown1.Maximum = pagina

        ' With filasInformes = 5 and limiteTotal = 12, the pages draw rows 0–4, then 5–9, then
        ' 10–11. On the third page 10 + 5 is not below 12, so the else branch caps the limit at
        ' 12.
        If dato + Informes.filasInformes < limiteTotal Then
            e.HasMorePages = escribir(e, dato, dato + Informes.filasInformes)
        Else
            e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato))
        End If

        ' escribir left dato at limite − 1; this increment makes the next page start exactly at
        ' limite.
        dato += 1
        If paginasF = pagina Then documento.HasMorePages = False

        ' The header and title are drawn after the rows, but at y 170, above where the rows start
        ' at 230.
        Informes.crearEncabezado(documento, pagina)
        Using fuenteTitulo As New Font("Lucida Bright", 15, FontStyle.Bold)
        documento.Graphics.DrawString("Entradas de " & nombreArticulo & "   Total: " & totalCompras, _
                  fuenteTitulo, _
                  Brushes.Black, 30, 170)
        End Using
    End Sub

    ''' <summary>
    ''' Draws rows valor through limite − 1, each 100 units tall, and returns whether rows remain
    ''' after this page. The Graphics object it uses comes from the documento field that PrintPage
    ''' stored, not from e.
    ''' </summary>
    Public Function escribir(ByRef e As PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
        ' More pages remain only if this page stopped short of limiteTotal.
        Dim se As Boolean = limite < limiteTotal
        y = 230

        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        For i = valor To limite - 1
            documento.Graphics.DrawString("Articulo No. " & dgvProductos(0, i).Value & "    Cod. Barras: " & dgvProductos(1, i).Value & "   Nombre: " & dgvProductos(2, i).Value, _
                  fuente, _
                  Brushes.Black, 30, y)
            documento.Graphics.DrawString("Tipo: " & dgvProductos(3, i).Value & "    Presentacion: " & dgvProductos(7, i).Value & "   Ubicacion: " & dgvProductos(9, i).Value, _
                  fuente, _
                  Brushes.Black, 30, y + 25)
            documento.Graphics.DrawString("Fecha de Entrada: " & dgvProductos(5, i).Value & "    Cantidad: " & dgvProductos(4, i).Value & "    Descripcion: " & dgvProductos(6, i).Value, _
                  fuente, _
                  Brushes.Black, 30, y + 50)
            ' Each image is read from the stream returned for the article id in column 0. Both the
            ' stream and the image are disposed after being drawn at a fixed 78×78 size.
            If conFoto Then
                Using flujo As IO.Stream = Usuario.ObtenerImagenArticulo(dgvProductos(0, i).Value), imagen As Image = Image.FromStream(flujo)
                    documento.Graphics.DrawImage(imagen, 720, y - 5, 78, 78)
                End Using
            End If

            documento.Graphics.DrawLine(Pens.Black, 30, y + 80, 800, y + 80)

            y += 100

            ' Reaching the last drawable row forces the result to False, even if the limit check
            ' above said otherwise.
            If i = limiteTotal - 1 Then se = False
        Next
        End Using

        dato = limite - 1
        paginasF += 1
        Return se
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        PrintPreviewControl1.StartPage = PrintPreviewControl1.StartPage - 1
    End Sub

    ''' <summary>
    ''' Enables the back buttons only after the first page and the forward buttons only before the
    ''' last one. The StartPage = pagina − 1 check assumes pagina still holds the page count from
    ''' the latest rendering pass.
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
        ' Keeps the spinner in step with the page shown; its own handler then sets StartPage to
        ' the same value.
        NumericUpDown1.Value = PrintPreviewControl1.StartPage + 1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagSig.Click
        PrintPreviewControl1.StartPage = PrintPreviewControl1.StartPage + 1
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        PrintPreviewControl1.StartPage = (NumericUpDown1.Value - 1)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMas.Click
        TrackBar1.Value = TrackBar1.Value + 1
    End Sub

    Private Sub btnMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenos.Click
        TrackBar1.Value = TrackBar1.Value - 1
    End Sub

    ''' <summary>
    ''' The zoom follows v/(v+0.3)+0.1. For example, v = 1 gives about 0.87 and v = 5 gives about
    ''' 1.04, so each step gains less as v grows.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Try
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
        ' The label shows ten times the track value; at "0%" the formula would give 0.1, so the
        ' next line overrides the zoom to 0.5.
        lblValor.Text = (TrackBar1.Value * 10) & "%"

        If lblValor.Text = "0%" Then PrintPreviewControl1.Zoom = 0.5
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

    End Sub

    Private Sub btnPrimPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimPag.Click
        PrintPreviewControl1.StartPage = 0
    End Sub

    Private Sub btnUltPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltPag.Click
        ' pagina is the number of pages counted in the last rendering pass.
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

    ''' <summary>
    ''' Each copy is printed as a separate job with Copies set to 1. Before each job the paging
    ''' counters are reset, so every job renders again from row 0 and page 1. Any exception is shown
    ''' in a message box.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            pagina = 0
            y = 185
            dato = 0
            paginasF = 1

            PrintDialog1.Document = PrintDocument1
            If PrintDialog1.ShowDialog = DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                Dim copias As Integer = PrintDialog1.PrinterSettings.Copies
                PrintDocument1.PrinterSettings.Copies = 1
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

    ''' <summary>
    ''' Records the final page count, which PrintPage left as the spinner's maximum.
    ''' </summary>
    Private Sub PrintDocument1_EndPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        totalPaginas = NumericUpDown1.Maximum
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub
End Class
