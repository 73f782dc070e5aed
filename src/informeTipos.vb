' Prints a list of the grid's first two columns, both in the form's print preview and on a
' printer. The PrintPage handler runs once per page and calls escribir to draw one slice of rows
' and decide whether another page follows. It then draws the header and column titles on top. The
' slice boundaries carry from page to page through the form-level counters dato, pagina and
' paginasF, so these must be reset before each new rendering pass. The navigation buttons, the
' page box and the zoom slider only move or scale the preview, and they keep their enabled state
' matched to the current page and the slider's limits.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Environment
Imports System.Drawing.Printing
Imports System.Windows.Forms

Public Class informeTipos
    ''' <summary>
    ''' Counts the pages rendered in the current pass; PrintPage increments it before drawing, so
    ''' after a pass it equals the page count.
    ''' </summary>
    Dim pagina As Integer
    ''' <summary>
    ''' Holds the current page's event args so that escribir draws on the same Graphics object as
    ''' PrintPage.
    ''' </summary>
    Dim documento As Printing.PrintPageEventArgs
    ''' <summary>
    ''' dato is the grid index of the first row for the next page; escribir adds one to paginasF for
    ''' each page.
    ''' </summary>
    Dim dato As Integer = 0, paginasF As Integer = 1, y As Integer
    ''' <summary>
    ''' Grid row count minus one, set on load; only rows with an index below this value are printed.
    ''' </summary>
    Public Shared limiteTotal As Integer
    Public Shared titulo As String
    Dim totalPaginas As Integer
    Public Shared codigo As Integer
    Public Shared nombre As String

    ''' <summary>
    ''' Starts the preview at page 0 with 45% zoom, disables the back buttons, and disables + or -
    ''' when the slider already sits at that end.
    ''' </summary>
    Private Sub frmInformeCodigodBarras_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ObtenerInfoEmpresa(idEmpresa)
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
    ''' When dato + filas stays below limiteTotal, the rows from dato up to dato + filas are passed;
    ''' otherwise the rows up to limiteTotal itself. With limiteTotal 50 and filas 20, the pages get
    ''' rows 0–19, 20–39 and 40–49, and escribir returns False on the third page, which ends the
    ''' pass.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        documento = e
        documento.HasMorePages = True
        pagina = pagina + 1
        ' Raising the box's maximum as each page renders lets the user pick any page produced so
        ' far.
        NumericUpDown1.Maximum = pagina
        If dato + filas < limiteTotal Then
            e.HasMorePages = escribir(e, dato, dato + filas)
        Else
            e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato))
        End If
        ' escribir left dato at limite - 1, so this line makes the next page start exactly at
        ' limite, with no row repeated or skipped.
        dato = dato + 1
        If paginasF = pagina Then documento.HasMorePages = False
        crearEncabezado(documento, pagina)
        Using fuenteTitulo As New System.Drawing.Font("Lucida Bright", 15, FontStyle.Bold), fuenteColumna As New System.Drawing.Font("Lucida Bright", 10, FontStyle.Bold)
        ' Because & binds looser than -, the count shown is Rows.Count - 1, the same figure as
        ' limiteTotal.
        documento.Graphics.DrawString("Listado de Tipos - " & dgvProductos.Rows.Count - 1, fuenteTitulo, Brushes.Black, 30, 170)
        documento.Graphics.DrawString("No.", fuenteColumna, Brushes.Black, 30, 200)
        documento.Graphics.DrawString("Nombre", fuenteColumna, Brushes.Black, 400, 200)
        End Using
    End Sub

    ''' <summary>
    ''' Draws rows valor through limite - 1, 30 units apart starting at y 230, with columns 0 and 1
    ''' at x 30 and 400, and a rule under each row. It returns True only while limite is below
    ''' limiteTotal, and False once the row at limiteTotal - 1 is drawn. When valor equals limite
    ''' nothing is drawn, so an empty grid gives a single page with only the header.
    ''' </summary>
    Function escribir(ByRef e As System.Drawing.Printing.PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
        Dim bool As Boolean = limite < limiteTotal
        y = 230
        Using fuente As New System.Drawing.Font("Lucida Bright", 9, FontStyle.Regular)
        For i As Integer = valor To limite - 1 Step 1
            documento.Graphics.DrawString(dgvProductos.Item(0, i).Value, fuente, Brushes.Black, 30, y)
            documento.Graphics.DrawString(dgvProductos.Item(1, i).Value, fuente, Brushes.Black, 400, y)
            documento.Graphics.DrawLine(Pens.Black, 30, y + 20, 800, y + 20)
            If i = limiteTotal - 1 Then
                bool = False
            End If
            y += 30
        Next
        End Using
        dato = limite - 1
        paginasF += 1
        Return bool
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        PrintPreviewControl1.StartPage = PrintPreviewControl1.StartPage - 1
    End Sub

    ''' <summary>
    ''' Page 0 disables the back buttons and page pagina - 1 disables the forward ones; the 0-based
    ''' page is then shown as a 1-based number.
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
        PrintPreviewControl1.StartPage = PrintPreviewControl1.StartPage + 1
    End Sub

    ''' <summary>
    ''' The box is 1-based and StartPage is 0-based, hence the subtraction.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        PrintPreviewControl1.StartPage = Convert.ToInt32(NumericUpDown1.Value - 1)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMas.Click
        TrackBar1.Value = TrackBar1.Value + 1
    End Sub

    Private Sub btnMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenos.Click
        TrackBar1.Value = TrackBar1.Value - 1
    End Sub

    ''' <summary>
    ''' Maps a slider value v to the zoom v/(v+0.3)+0.1, which rises steeply at first and then
    ''' flattens: 1 gives about 0.87 and 10 about 1.07. The label shows ten times the value. At 0
    ''' the formula would give 0.1, so the "0%" check replaces that with 0.5.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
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
        lblValor.Text = (TrackBar1.Value * 10) & "%"
        If lblValor.Text = "0%" Then
            PrintPreviewControl1.Zoom = 0.5
        End If
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
    End Sub

    Private Sub btnPrimPag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrimPag.Click
        PrintPreviewControl1.StartPage = 0
    End Sub

    Private Sub btnUltPag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUltPag.Click
        PrintPreviewControl1.StartPage = pagina
    End Sub

    Private Sub btn1Pag_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1Pag.Click
        PrintPreviewControl1.Columns = 1
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A 2x2 grid at 0.2 zoom fits four pages; the other presets use 0.45 for one page or two side
    ''' by side.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 2
        PrintPreviewControl1.Zoom = 0.2
    End Sub

    ''' <summary>
    ''' Copies is forced to 1 and the document is printed once for each requested copy. The counters
    ''' are reset before every pass, so each copy starts again at row 0 and page 1 instead of where
    ''' the preview or the previous copy stopped. Any exception is shown in a message box.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            pagina = 0 : y = 185
            dato = 0 : paginasF = 1
            PrintDialog1.Document = PrintDocument1
            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                Dim copias As Integer = PrintDialog1.PrinterSettings.Copies
                PrintDocument1.PrinterSettings.Copies = 1
                For i As Integer = 1 To copias
                    pagina = 0 : y = 185
                    dato = 0 : paginasF = 1
                    PrintDocument1.PrintController = New ControladorImpresion
                    PrintDocument1.Print()
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' At this point NumericUpDown1.Maximum equals the number of pages just rendered.
    ''' </summary>
    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        totalPaginas = NumericUpDown1.Maximum
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

End Class
