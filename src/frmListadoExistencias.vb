' Renders a stock listing of the rows in dgvProductos onto PrintDocument1, which
' PrintPreviewControl1 shows and which can also be sent to a printer. Each PrintPage call hands
' escribir a slice of rows starting at dato. escribir draws the rows, then moves dato to the end
' of the slice so the next page continues from there. The fields pagina, dato, paginasF and y are
' shared across these handlers, so the print button resets them before each run. The other
' handlers drive page navigation, zoom and how many pages the preview lays out.
Imports System.Drawing.Printing

Public Class frmListadoExistencias

    Public Shared conFoto As Boolean = False

    Private Sub frmInformeCodigodBarras_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Conexion.ObtenerInfoEmpresa(Usuario.idEmpresa)
        ' Count minus one leaves out the last grid row; this bound is the exclusive end index that
        ' PrintPage and escribir use.
        limiteTotal = dgvProductos.Rows.Count - 1
        y = 185
        pagina = 0

        lblValor.Text = TrackBar1.Value & "%"
        PrintPreviewControl1.StartPage = 0
        PrintPreviewControl1.Zoom = 0.45
        btnPagAnt.Enabled = False
        btnPrimPag.Enabled = False
        ' The zoom buttons are disabled at the track bar's ends so that their clicks cannot push
        ' Value out of range.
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
    Private pagina As Integer
    Public Shared limiteTotal As Integer
    Private documento As PrintPageEventArgs
    Private dato As Integer = 0
    Private paginasF As Integer = 1
    ''' <summary>
    ''' Raised once per page, and HasMorePages decides whether another page follows.
    ''' NumericUpDown1's maximum follows the number of pages generated so far, which bounds the page
    ''' selector.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        documento = e
        documento.HasMorePages = True

        pagina = pagina + 1
        NumericUpDown1.Maximum = pagina
        ' Picks where the slice ends: a full page of filasInformes rows when more rows remain
        ' beyond it, otherwise limiteTotal. With filasInformes 8 and limiteTotal 20, pages cover
        ' rows 0-7 and then 8-15. On the third page 16+8 is not below 20, so that page takes rows
        ' 16-19 and escribir returns False.
        If dato + Informes.filasInformes < limiteTotal Then
            e.HasMorePages = escribir(e, dato, (dato + Informes.filasInformes))
        Else
            e.HasMorePages = escribir(e, dato, (dato + (limiteTotal - dato)))
        End If

        ' escribir left dato at limite - 1, so this moves it to limite, the first row of the next
        ' page.
        dato = dato + 1
        If paginasF = pagina Then
            documento.HasMorePages = False
        End If

        ' The header and the title, which includes the row count, are drawn after the rows, at
        ' fixed positions above the first row's y of 230.
        Informes.crearEncabezado(documento, pagina)

        Using fuenteTitulo As New Font("Lucida Bright", 15, FontStyle.Bold)
        documento.Graphics.DrawString("Listado de Existencias" + " - " + CStr(dgvProductos.Rows.Count() - 1), fuenteTitulo, Brushes.Black, 30, 170)
        End Using

    End Sub

    Public Shared titulo As String
    Private y As Integer
    Private totalPaginas As Integer

    Public Shared codigo As Integer
    Public Shared nombre As String

    Public Function escribir(ByRef e As PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
        Dim a As Boolean = limite < limiteTotal
        y = 230
        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        For index As Integer = valor To limite - 1
            documento.Graphics.DrawString("Articulo No. " & dgvProductos.Item(0, index).Value & "    Cod. Barras: " & dgvProductos.Item(1, index).Value & "   Nombre: " & dgvProductos.Item(2, index).Value, _
                               fuente, Brushes.Black, 30, y)
            documento.Graphics.DrawString("Tipo: " & dgvProductos.Item(3, index).Value & "    Presentacion: " & dgvProductos.Item(6, index).Value & "   Ubicacion: " & dgvProductos.Item(8, index).Value, _
                                  fuente, Brushes.Black, 30, y + 25)
            documento.Graphics.DrawString("Cantidad: " & dgvProductos.Item(4, index).Value & "    Descripcion: " & dgvProductos.Item(5, index).Value, _
                                  fuente, Brushes.Black, 30, y + 50)
            If conFoto Then
                ' The image is read from the stream returned for the row's first column, and both
                ' the stream and the image are disposed once drawn.
                Using flujo As IO.Stream = Usuario.ObtenerImagenArticulo(dgvProductos.Item(0, index).Value), imagen As Image = Image.FromStream(flujo)
                    documento.Graphics.DrawImage(imagen, 720, y - 5, 78, 78)
                End Using
            End If

            documento.Graphics.DrawLine(Pens.Black, 30, (y + 80), 800, (y + 80))

            y = y + 100
            ' Reaching the last data row ends the document.
            If index = limiteTotal - 1 Then
                a = False
            End If
        Next
        End Using
        dato = limite - 1
        paginasF = paginasF + 1
        Return a
    End Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        PrintPreviewControl1.StartPage -= 1
    End Sub

    ''' <summary>
    ''' Keeps the navigation buttons and the page selector in step with the visible page. Setting
    ''' NumericUpDown1 here raises its ValueChanged, which writes the same page back.
    ''' </summary>
    Private Sub PrintPreviewControl1_StartPageChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.StartPageChanged
        If (PrintPreviewControl1.StartPage = 0) Then
            btnPagAnt.Enabled = False
            btnPrimPag.Enabled = False
        Else
            btnPagAnt.Enabled = True
            btnPrimPag.Enabled = True
        End If
        ' pagina holds the count of pages generated, so page index pagina - 1 is the last.
        If (PrintPreviewControl1.StartPage = pagina - 1) Then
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
            ' Maps track bar steps to a zoom that grows with each step: value 1 gives 1/1.3 + 0.1,
            ' about 0.87, and value 3 gives 3/3.3 + 0.1, about 1.01. Any exception from setting
            ' Zoom is ignored.
            PrintPreviewControl1.Zoom = ((TrackBar1.Value) / (TrackBar1.Value + 0.3)) + 0.1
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
        ' The label shows ten percent per step. At zero the formula above would give 0.1, so zoom
        ' is set to 0.5 instead.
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
        PrintPreviewControl1.StartPage = pagina
    End Sub

    Private Sub btn1Pag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1Pag.Click
        ' One page per view; the 2x2 and 2x1 layouts below use their own zooms of 0.2 and 0.45.
        PrintPreviewControl1.Columns = 1
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 2
        PrintPreviewControl1.Zoom = 0.2
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            ' The counters are reset because PrintPage continues from whatever the last preview or
            ' print run left in them.
            pagina = 0
            y = 185
            dato = 0
            paginasF = 1
            PrintDialog1.Document = PrintDocument1
            If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                ' Copies are produced by printing the document once per copy with Copies forced to
                ' 1, resetting the counters before each run so that every copy restarts at row 0.
                Dim copias As Integer = PrintDialog1.PrinterSettings.Copies
                PrintDocument1.PrinterSettings.Copies = 1

                For i As Integer = 1 To copias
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
        ' Records the page count of the finished run from the selector's maximum, which PrintPage
        ' raised page by page.
        totalPaginas = NumericUpDown1.Maximum

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

End Class
