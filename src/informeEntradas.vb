' Lays out the rows of dgvProductos as a paged "Listado de Entradas" report and drives a
' PrintPreviewControl and a print button over it. Each PrintPage call draws the shared header
' through Informes.crearEncabezado, then the title and column captions, and hands a row range to
' escribir, which draws the rows and reports whether more pages follow. The counters pagina, dato
' and paginasF are form fields carried from one PrintPage call to the next, so they must be reset
' before each new pass over the document. Navigation buttons, the page spinner and the zoom
' trackbar keep each other in step through their change events.
Imports System.Drawing.printing

Public Class informeEntradas
    ''' <summary>
    ''' Pages rendered in the current pass; it also caps the page spinner and marks the last preview
    ''' page.
    ''' </summary>
    Dim pagina As Integer
    ''' <summary>
    ''' Holds the current page's event args so escribir draws on the same Graphics as PrintPage.
    ''' </summary>
    Dim documento As PrintPageEventArgs
    ''' <summary>
    ''' Index of the first grid row still to be drawn, moved past each page's rows.
    ''' </summary>
    Dim dato As Integer = 0
    Dim paginasF As Integer = 1
    Public Shared limiteTotal As Integer
    Public Shared titulo As String
    Dim y As Integer
    Dim totalPaginas As Integer
    Public Shared codigo As Integer
    Public Shared nombre As String

    Private Sub frmInformeCodigodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Conexion.ObtenerInfoEmpresa(Usuario.idEmpresa)
        ' Rows.Count - 1 leaves out the grid's last row, so row indexes 0 to limiteTotal - 1 are
        ' printed.
        limiteTotal = dgvProductos.Rows.Count - 1
        y = 185
        pagina = 0
        lblValor.Text = TrackBar1.Value & "%"
        ' Starts on the first page at the 0.45 zoom of the one-page layout; both back buttons stay
        ' off until StartPage moves.
        PrintPreviewControl1.StartPage = 0
        PrintPreviewControl1.Zoom = 0.45
        btnPagAnt.Enabled = False
        btnPrimPag.Enabled = False

        ' Disable the step buttons when the trackbar already sits at an end, as
        ' TrackBar1_ValueChanged does.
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
        pagina += 1
        NumericUpDown1.Maximum = pagina
        ' Rows per page come from Informes.filas. With filas = 20 and limiteTotal = 45, page 1
        ' draws rows 0-19 and page 2 draws rows 20-39. Page 3 takes the Else branch with limite 40
        ' + 5 = 45 and draws rows 40-44, and its last index ends the document.
        If dato + Informes.filas < limiteTotal Then
            e.HasMorePages = escribir(e, dato, dato + Informes.filas)
        Else
            e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato))
        End If
        ' escribir left dato at limite - 1, so this step moves it to limite, the first row of the
        ' next page.
        dato = dato + 1
        If paginasF = pagina Then
            documento.HasMorePages = False
        End If
        ' The header and captions are drawn after the rows, at y 170 and 200, above the rows that
        ' start at 230.
        Informes.crearEncabezado(documento, pagina)

        Using fuenteTitulo As New Font("Lucida Bright", 15, FontStyle.Bold), fuenteColumna As New Font("Lucida Bright", 10, FontStyle.Bold)
        ' The subtraction is done before the &, so the title ends with the row count limiteTotal.
        documento.Graphics.DrawString("Listado de Entradas - " & dgvProductos.Rows.Count - 1, fuenteTitulo, Brushes.Black, 30, 170)
        documento.Graphics.DrawString("No.", fuenteColumna, Brushes.Black, 30, 200)
        documento.Graphics.DrawString("Articulo", fuenteColumna, Brushes.Black, 90, 200)
        documento.Graphics.DrawString("Fecha Entrada", fuenteColumna, Brushes.Black, 375, 200)
        documento.Graphics.DrawString("Cantidad", fuenteColumna, Brushes.Black, 650, 200)
        End Using
    End Sub
    ''' <summary>
    ''' Draws rows valor to limite - 1, one every 30 units from y 230, with a rule 20 units below
    ''' each. Returns True unless the grid is empty or the last row, limiteTotal - 1, was drawn
    ''' here. Also leaves dato at limite - 1 and raises paginasF for the caller.
    ''' </summary>
    Function escribir(ByRef e As Printing.PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
        Dim ent As Boolean = limiteTotal > 0
        y = 230
        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        For i As Integer = valor To limite - 1
            documento.Graphics.DrawString(dgvProductos.Item(0, i).Value, fuente, Brushes.Black, 30, y)
            documento.Graphics.DrawString(dgvProductos.Item(1, i).Value, fuente, Brushes.Black, 90, y)
            documento.Graphics.DrawString(dgvProductos.Item(2, i).Value, fuente, Brushes.Black, 375, y)

            ' The quantity is drawn at x 690, to the right of its caption at 650.
            documento.Graphics.DrawString(dgvProductos.Item(3, i).Value, fuente, Brushes.Black, 690, y)

            documento.Graphics.DrawLine(Pens.Black, 30, y + 20, 800, y + 20)

            If i = limiteTotal - 1 Then
                ent = False
            End If
            y += 30
        Next
        End Using
        dato = limite - 1
        paginasF += 1
        Return ent
    End Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        PrintPreviewControl1.StartPage -= 1

    End Sub

    Private Sub PrintPreviewControl1_StartPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.StartPageChanged
        If PrintPreviewControl1.StartPage = 0 Then
            btnPagAnt.Enabled = False
            btnPrimPag.Enabled = False
        Else
            btnPagAnt.Enabled = True
            btnPrimPag.Enabled = True
        End If
        ' pagina holds the page count of the last rendered pass, so pagina - 1 is the last
        ' zero-based page.
        If PrintPreviewControl1.StartPage = pagina - 1 Then
            btnPagSig.Enabled = False
            btnUltPag.Enabled = False
        Else
            btnPagSig.Enabled = True
            btnUltPag.Enabled = True
        End If
        ' The spinner is one-based; its ValueChanged writes the same StartPage back, which raises
        ' no further change.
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

    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Try
            ' Zoom grows with the trackbar value v as v / (v + 0.3) + 0.1. For example, v = 1
            ' gives about 0.87 and v = 5 about 1.04. v = 0 gives 0.1, which the 0% check below
            ' replaces with 0.5.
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

        ' The label shows ten times the trackbar value.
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
        ' Shows one page per screen; Button4 and Button9 switch to 2x2 and 2x1 grids.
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
            ' The counters still hold the values from the last preview pass, so they restart here
            ' and again before each copy.
            pagina = 0
            y = 185
            dato = 0
            paginasF = 1
            PrintDialog1.Document = PrintDocument1
            If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                ' Copies are printed as separate one-copy jobs, each a full pass through PrintPage
                ' with reset counters.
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
            ' Any failure from the dialog or from printing is shown in a message box titled with
            ' the form caption.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Text)
        End Try
    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' PrintPage raised the spinner's maximum to the last page number, so it holds the page
        ' count once the pass ends.
        totalPaginas = NumericUpDown1.Maximum
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub
End Class
