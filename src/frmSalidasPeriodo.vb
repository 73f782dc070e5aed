' Lays out the rows of dgvProductos as a paged report of item outputs over a date range, shown in
' PrintPreviewControl1 and optionally sent to a printer. Load sums column 4 into totalVentas and
' sets limiteTotal. Each PrintPage call hands a slice of rows to escribir, then calls
' crearEncabezado and draws a title line with the range and total. The fields pagina, dato, y and
' paginasF carry paging state from one PrintPage call to the next, so they must be reset before
' each print run. The navigation buttons, NumericUpDown1 and TrackBar1 only change the preview's
' StartPage, layout and zoom.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing

Public Class frmSalidasPeriodo

    ''' <summary>
    ''' When True, escribir also draws each article's image beside its row.
    ''' </summary>
    Public Shared conFoto As Boolean = False
    Dim pagina As Integer
    Dim documento As PrintPageEventArgs
    ''' <summary>
    ''' Index of the first row of the next page; escribir leaves it at limite - 1 and PrintPage adds
    ''' 1, so the next page starts at limite.
    ''' </summary>
    Dim dato As Integer = 0
    Dim paginasF As Integer = 1
    ''' <summary>
    ''' Exclusive upper bound on printed rows: with 12 grid rows it is 11, so rows 0 to 10 are
    ''' printed.
    ''' </summary>
    Public Shared limiteTotal As Integer
    Public Shared titulo As String
    Dim y As Integer
    Dim totalPaginas As Integer
    Public Shared codigo As Integer
    Public Shared nombre As String
    Public Shared fechaInicio As Date
    Public Shared fechaFinal As Date
    Private totalVentas As Integer = 0

    Private Sub frmInformeCodigodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Sums the column printed as "Cantidad" over every grid row; totalVentas is not reset
        ' here, so the total is correct only for the first Load.
        For i = 0 To dgvProductos.Rows.Count - 1
            totalVentas = totalVentas + dgvProductos.Item(4, i).Value
        Next

        Conexion.ObtenerInfoEmpresa(Usuario.idEmpresa)
        limiteTotal = dgvProductos.Rows.Count() - 1
        y = 185
        pagina = 0
        lblValor.Text = TrackBar1.Value & "%"
        PrintPreviewControl1.StartPage = 0
        PrintPreviewControl1.Zoom = 0.45
        btnPagAnt.Enabled = False
        btnPrimPag.Enabled = False

        ' Keeps the zoom buttons in step with the TrackBar bounds, as TrackBar1_ValueChanged does
        ' later.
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
        ' Provisional value; the result of escribir overwrites it.
        documento.HasMorePages = True
        pagina = pagina + 1
        ' Grows with every rendered page, so the page selector can't go past the pages drawn so
        ' far.
        NumericUpDown1.Maximum = pagina
        ' A slice takes a full Informes.filasInformes rows only while its end stays below
        ' limiteTotal; otherwise it ends at limiteTotal. With 5 rows per page and limiteTotal 11,
        ' dato 10 gives 15, which is not below 11, so the slice is rows 10 to 10.
        If (dato + Informes.filasInformes) < limiteTotal Then
            e.HasMorePages = escribir(e, dato, dato + Informes.filasInformes)
        Else
            e.HasMorePages = escribir(e, dato, (dato + (limiteTotal - dato)))
        End If
        ' Pairs with escribir setting dato to limite - 1, so pages neither overlap nor skip rows.
        dato = dato + 1
        If paginasF = pagina Then
            documento.HasMorePages = False
        End If
        ' The header and title are drawn after the rows, but at y 170, above the rows that start
        ' at y 230.
        crearEncabezado(documento, pagina)

        ' Dates are built as day/month/year without zero padding.
        Dim txtFechaI As String = fechaInicio.Day & "/" & fechaInicio.Month & "/" & fechaInicio.Year
        Dim txtFechaF As String = fechaFinal.Day & "/" & fechaFinal.Month & "/" & fechaFinal.Year

        Using fuenteTitulo As New Font("Lucida Bright", 12, FontStyle.Bold)
        documento.Graphics.DrawString("Salidas desde " & txtFechaI & " hasta " & txtFechaF & "      Total: " & totalVentas, fuenteTitulo, Brushes.Black, 30, 170)
        End Using
    End Sub

    ''' <summary>
    ''' Draws rows valor to limite - 1 in blocks 100 units tall, starting at y 230. It writes
    ''' through the documento field, not through e. It returns whether another page follows: True
    ''' while limite is below limiteTotal, and False once row limiteTotal - 1 has been drawn. It
    ''' also advances dato and paginasF.
    ''' </summary>
    Public Function escribir(ByRef e As PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
        Dim retorno As Boolean = limite < limiteTotal
        y = 230
        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        For i = valor To limite - 1
            documento.Graphics.DrawString("Articulo No. " & dgvProductos.Item(0, i).Value & "    Cod. Barras: " & dgvProductos.Item(1, i).Value & "   Nombre: " & dgvProductos.Item(2, i).Value, fuente, Brushes.Black, 30, y)
            documento.Graphics.DrawString("Tipo: " & dgvProductos.Item(3, i).Value & "    Presentacion: " & dgvProductos.Item(7, i).Value & "   Ubicacion: " & dgvProductos.Item(9, i).Value, fuente, Brushes.Black, 30, y + 25)
            documento.Graphics.DrawString("Fecha de Salida: " & dgvProductos.Item(5, i).Value & "    Cantidad: " & dgvProductos.Item(4, i).Value & "    Descripcion: " & dgvProductos.Item(6, i).Value, fuente, Brushes.Black, 30, y + 50)
            If conFoto Then
                ' The image is fetched by the article number in column 0 and drawn as a 78x78 box
                ' at x 720. The stream and image are disposed after each row.
                Using flujo As IO.Stream = Usuario.ObtenerImagenArticulo(dgvProductos.Item(0, i).Value), imagen As Image = Image.FromStream(flujo)
                    documento.Graphics.DrawImage(imagen, 720, y - 5, 78, 78)
                End Using
            End If
            ' Separator line at y + 80; the next block starts 100 units lower.
            documento.Graphics.DrawLine(Pens.Black, 30, y + 80, 800, y + 80)
            y = y + 100
            If i = limiteTotal - 1 Then
                retorno = False
            End If
        Next
        End Using
        dato = limite - 1
        paginasF = paginasF + 1
        Return retorno
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        PrintPreviewControl1.StartPage = PrintPreviewControl1.StartPage - 1
    End Sub

    Private Sub PrintPreviewControl1_StartPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.StartPageChanged
        If PrintPreviewControl1.StartPage = 0 Then
            btnPagAnt.Enabled = False
            btnPrimPag.Enabled = False
        Else
            btnPagAnt.Enabled = True
            btnPrimPag.Enabled = True
        End If
        ' pagina counts the rendered pages, so its last zero-based index is pagina - 1.
        If PrintPreviewControl1.StartPage = pagina - 1 Then
            btnPagSig.Enabled = False
            btnUltPag.Enabled = False
        Else
            btnPagSig.Enabled = True
            btnUltPag.Enabled = True
        End If
        ' The selector is 1-based while StartPage is 0-based.
        NumericUpDown1.Value = PrintPreviewControl1.StartPage + 1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagSig.Click
        PrintPreviewControl1.StartPage = PrintPreviewControl1.StartPage + 1
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Converts the 1-based selector value back into the 0-based StartPage.
        PrintPreviewControl1.StartPage = NumericUpDown1.Value - 1
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMas.Click
        TrackBar1.Value = TrackBar1.Value + 1
    End Sub

    Private Sub btnMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenos.Click
        TrackBar1.Value = TrackBar1.Value - 1
    End Sub


    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Try
            ' For a TrackBar value v, zoom is v / (v + 0.3) + 0.1. For example, 3 gives about
            ' 1.01, and 0 gives 0.1, which the "0%" check below replaces with 0.5.
            PrintPreviewControl1.Zoom = TrackBar1.Value / (TrackBar1.Value + 0.3) + 0.1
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
        ' The label shows ten times the TrackBar value as a percentage.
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
        ' One page per view; the 2x2 and 2x1 layouts below use a smaller or equal zoom to fit more
        ' pages.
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
    ''' The paging fields are reset both before the dialog and inside the copy loop, because every
    ''' PrintPage run leaves them advanced.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            pagina = 0
            y = 185
            dato = 0
            paginasF = 1
            PrintDialog1.Document = PrintDocument1
            If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                Dim copias As Integer = PrintDialog1.PrinterSettings.Copies
                ' Copies is forced to 1 and the document is printed once per requested copy, so
                ' each copy re-runs PrintPage from row 0 with a new ControladorImpresion.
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
            ' Any failure in the dialog or while printing is shown in a message box rather than
            ' raised.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub


    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' Records the number of pages rendered in the last run, taken from the selector's maximum.
        totalPaginas = NumericUpDown1.Maximum
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

End Class
