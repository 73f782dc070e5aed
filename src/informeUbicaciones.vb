''' <summary>
''' Shows the rows of the dgvProductos grid as a paged list of locations (first column under "No.",
''' second under "Nombre") in a print preview, and prints it on request. PrintPage and escribir
''' share the row cursor dato, the page counter pagina, the page tally paginasF and the vertical
''' position y, so these must be reset before each rendering pass, as the print button does for
''' every copy. The preview's navigation buttons, the page selector and the zoom slider update one
''' another through their change events, and page navigation uses pagina as the count of pages
''' rendered.
''' </summary>
Public Class informeUbicaciones
    Dim pagina As Integer
    Dim documento As Printing.PrintPageEventArgs
    Dim dato As Integer = 0
    Dim paginasF As Integer = 1
    Public Shared limiteTotal As Integer
    Public Shared titulo As String

    Dim y As Integer
    Dim totalPaginas As Integer

    Public Shared codigo As Integer
    Public Shared nombre As String

    Private Sub frmInformeCodigodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Conexion.ObtenerInfoEmpresa(Usuario.idEmpresa)

        ' One less than the grid's row count; this is the exclusive upper bound on the rows that
        ' get printed.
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

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' documento and e are the same object, so HasMorePages set here is replaced by the result
        ' of escribir below.
        documento = e
        documento.HasMorePages = True
        pagina = pagina + 1
        ' The page selector's upper bound grows with each rendered page, so after a pass it equals
        ' the page count that EndPrint stores.
        NumericUpDown1.Maximum = pagina

        ' The else branch clamps the end row to limiteTotal: with dato 40 and limiteTotal 45,
        ' limite becomes 45 and rows 40 to 44 are drawn.
        If dato + filas < limiteTotal Then
            e.HasMorePages = escribir(e, dato, dato + filas)
        Else
            e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato))
        End If

        ' escribir left dato at limite - 1, so this step makes the next page start at limite, the
        ' first row not yet drawn.
        dato = dato + 1

        If paginasF = pagina Then
            documento.HasMorePages = False
        End If

        ' The header and column titles are drawn after the rows, at fixed positions above y 230,
        ' where the rows begin.
        crearEncabezado(documento, pagina)
        Using fuenteTitulo As New Font("Lucida Bright", 15, FontStyle.Bold), fuenteColumna As New Font("Lucida Bright", 10, FontStyle.Bold)
        ' In VB the subtraction binds tighter than &, so the count is computed before it is joined
        ' to the text.
        documento.Graphics.DrawString("Listado de Ubicaciones - " & dgvProductos.Rows.Count - 1, fuenteTitulo, Brushes.Black, 30, 170)
        documento.Graphics.DrawString("No.", fuenteColumna, Brushes.Black, 30, 200)
        documento.Graphics.DrawString("Nombre", fuenteColumna, Brushes.Black, 400, 200)
        End Using

    End Sub

    ''' <summary>
    ''' Draws grid rows valor to limite - 1 and returns whether more pages follow. The result is
    ''' True only when limite is below limiteTotal and the last row (limiteTotal - 1) was not drawn
    ''' on this page.
    ''' </summary>
    Public Function escribir(ByRef e As System.Drawing.Printing.PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
        Dim continuar As Boolean = limite < limiteTotal
        ' Rows start at 230 and step 30, with a rule 20 below each; for example, the third row
        ' sits at 290 and its rule at 310.
        y = 230
        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        For i As Integer = valor To limite - 1
            documento.Graphics.DrawString(dgvProductos.Item(0, i).Value, fuente, Brushes.Black, 30, y)
            documento.Graphics.DrawString(dgvProductos.Item(1, i).Value, fuente, Brushes.Black, 400, y)
            documento.Graphics.DrawLine(Pens.Black, 30, y + 20, 800, y + 20)

            If i = (limiteTotal - 1) Then
                continuar = False
            End If
            y = y + 30
        Next
        End Using
        dato = limite - 1
        paginasF = paginasF + 1

        Return continuar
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

        ' StartPage is zero-based, so the last rendered page is pagina - 1.
        If PrintPreviewControl1.StartPage = pagina - 1 Then
            btnPagSig.Enabled = False
            btnUltPag.Enabled = False
        Else
            btnPagSig.Enabled = True
            btnUltPag.Enabled = True
        End If

        ' The selector is one-based, and its ValueChanged handler maps it back to StartPage;
        ' because ValueChanged fires only when the value actually changes, the two handlers do not
        ' loop.
        NumericUpDown1.Value = PrintPreviewControl1.StartPage + 1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagSig.Click
        PrintPreviewControl1.StartPage = PrintPreviewControl1.StartPage + 1
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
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
            ' Zoom rises with the slider value: 1 gives 1/1.3 + 0.1, about 0.87. A value of 0
            ' gives 0.1, which is replaced by 0.5 further down. Any exception from the assignment
            ' is ignored.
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

        ' The label shows ten times the slider value, so 3 reads "30%".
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
        ' Shows one page per view at the same zoom that Load sets.
        PrintPreviewControl1.Columns = 1
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Shows a 2 by 2 grid of pages at a smaller zoom so that all four fit.
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 2
        PrintPreviewControl1.Zoom = 0.2
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reports any failure while printing in a message box instead of letting it propagate.
        Try
            pagina = 0
            y = 185
            dato = 0
            paginasF = 1
            PrintDialog1.Document = PrintDocument1

            If PrintDialog1.ShowDialog = DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                Dim copias As Integer = PrintDialog1.PrinterSettings.Copies
                ' Copies are printed by repeating the whole job, with the printer asked for one
                ' copy per job.
                PrintDocument1.PrinterSettings.Copies = 1
                For i As Integer = 1 To copias
                    ' PrintPage and escribir advance these fields, so each copy restarts them from
                    ' the first row and page.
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

    Private Sub PrintDocument1_EndPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' PrintPage raised NumericUpDown1.Maximum once per page, so at this point it holds the
        ' number of pages rendered.
        totalPaginas = NumericUpDown1.Maximum
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Shows two pages side by side at the single-page zoom.
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

End Class
