''' <summary>
''' Prints a listing of an article's outgoing stock movements from the rows of the dgvProductos
''' grid, with a preview that has page navigation and zoom controls. On load the form adds up the
''' quantity column into totalVentas and fixes limiteTotal. Each PrintPage call asks escribir to
''' draw one page of rows. escribir advances the shared cursor dato and reports whether more rows
''' remain. pagina counts the rendered pages, and the navigation buttons and NumericUpDown1 use it
''' as the page count. The print button resets that shared paging state before every run, so each
''' copy starts again at row zero.
''' </summary>
Public Class frmSalidasArticulo
    Public Shared conFoto As Boolean = False
    Private Sub frmInformeCodigodBarras_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i = 0 To Me.dgvProductos.Rows.Count - 1
            ' Column 4 is printed as "Cantidad", so the title's total is the sum of the quantities
            ' of all grid rows.
            totalVentas += Me.dgvProductos.Item(4, i).Value
        Next
        Call Conexion.ObtenerInfoEmpresa(Usuario.idEmpresa)
        ' Rows are printed from index 0 up to limiteTotal - 1, so the grid's last row is left out
        ' of the printed listing.
        limiteTotal = Me.dgvProductos.Rows.Count - 1
        y = 185
        Me.pagina = 0
        ' Here the label shows the raw trackbar value, while TrackBar1_ValueChanged shows the
        ' value multiplied by 10.
        lblValor.Text = TrackBar1.Value & "%"
        Me.PrintPreviewControl1.StartPage = 0
        Me.PrintPreviewControl1.Zoom = 0.45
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

#Region "Variables"

    ''' <summary>
    ''' pagina is the number of pages rendered so far; the preview controls also treat it as the
    ''' total page count.
    ''' </summary>
    Private pagina As Integer
    Private documento As Printing.PrintPageEventArgs
    ''' <summary>
    ''' dato is the index of the first grid row for the next page.
    ''' </summary>
    Private dato As Integer = 0

    Dim paginasF As Integer = 1
    Public Shared limiteTotal As Integer
    Public Shared titulo As String
    Private y As Integer
    Private totalPaginas As Integer
    Public Shared codigo As Integer
    Public Shared nombre As String
    Public Shared nombreArticulo As String
    Private totalVentas As Integer = 0

#End Region

#Region "ImpresionDeDocumentos"

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Me.documento = e
        ' This is the same object as e, so the result of escribir below replaces this value.
        Me.documento.HasMorePages = True
        pagina = pagina + 1
        Me.NumericUpDown1.Maximum = pagina
        ' Example with filasInformes = 5 and limiteTotal = 12: page 1 prints rows 0-4, page 2
        ' prints rows 5-9, and page 3 takes the Else branch, calls escribir(10, 12) for rows 10-11
        ' and gets False, ending the document.
        If dato + Informes.filasInformes < limiteTotal Then
            e.HasMorePages = escribir(e, dato, dato + Informes.filasInformes)
        Else
            e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato))
        End If
        ' escribir leaves dato at limite - 1, so this increment moves it to limite, the first row
        ' of the next page.
        dato += 1


        If paginasF = pagina Then
            documento.HasMorePages = False
        End If
        ' The header and title are drawn after the rows. The title sits at y = 170, above the
        ' rows, which start at y = 230.
        Informes.crearEncabezado(documento, pagina)

        Using fuenteTitulo As New Font("Lucida Bright", 15, FontStyle.Bold)
        documento.Graphics.DrawString("Salidas de " & nombreArticulo & "   Total: " & totalVentas, fuenteTitulo, Brushes.Black, 30, 170)
        End Using
    End Sub

    ''' <summary>
    ''' Draws rows valor to limite - 1, each as a 100-unit block of three text lines, an optional
    ''' photo and a separator. Returns True while rows beyond limite remain.
    ''' </summary>
    Public Function escribir(ByRef e As Printing.PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
        Dim siguiente As Boolean = limite < limiteTotal
        Me.y = 230

        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        For i As Integer = valor To limite - 1

            documento.Graphics.DrawString("Articulo No. " & Me.dgvProductos.Item(0, i).Value & "    Cod. Barras: " & Me.dgvProductos.Item(1, i).Value & "   Nombre: " & Me.dgvProductos.Item(2, i).Value, fuente, Brushes.Black, 30, y)
            documento.Graphics.DrawString("Tipo: " & Me.dgvProductos.Item(3, i).Value & "    Presentacion: " & Me.dgvProductos.Item(7, i).Value & "   Ubicacion: " & Me.dgvProductos.Item(9, i).Value, fuente, Brushes.Black, 30, y + 25) 'Imprimo presentacion del producto
            documento.Graphics.DrawString("Fecha de Salida: " & Me.dgvProductos.Item(5, i).Value & "    Cantidad: " & Me.dgvProductos.Item(4, i).Value & "    Descripcion: " & Me.dgvProductos.Item(6, i).Value, fuente, Brushes.Black, 30, y + 50) 'Imprimo descripcion del producto
            If conFoto = True Then
                ' Column 0, the article number, selects the image. It is drawn 78x78 at the right
                ' edge, and both the stream and the image are disposed after each row.
                Using flujo As IO.Stream = Usuario.ObtenerImagenArticulo(Me.dgvProductos.Item(0, i).Value), imagen As Image = Image.FromStream(flujo)
                    documento.Graphics.DrawImage(imagen, 720, y - 5, 78, 78)
                End Using
            End If
            documento.Graphics.DrawLine(Pens.Black, 30, y + 80, 800, y + 80)    'Imprimo una linea

            y += 100

            ' Reaching the last printable row always ends the document, whatever limite was.
            If i = limiteTotal - 1 Then
                siguiente = False
            End If
        Next
        End Using

        dato = limite - 1
        ' paginasF is raised once per page, the same as pagina, and is reset together with it in
        ' Button1_Click_1.
        paginasF += 1
        Return siguiente
    End Function

#End Region

#Region "ControladoresDeImpresionOProgramacion"

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        Me.PrintPreviewControl1.StartPage = Me.PrintPreviewControl1.StartPage - 1
    End Sub

    Private Sub PrintPreviewControl1_StartPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.StartPageChanged

        If Me.PrintPreviewControl1.StartPage = 0 Then
            btnPagAnt.Enabled = False
            btnPrimPag.Enabled = False
        Else
            btnPagAnt.Enabled = True
            btnPrimPag.Enabled = True
        End If
        ' StartPage is zero-based, so pagina - 1 is the last rendered page and the forward buttons
        ' are disabled there.
        If Me.PrintPreviewControl1.StartPage = pagina - 1 Then
            btnPagSig.Enabled = False
            btnUltPag.Enabled = False
        Else
            btnPagSig.Enabled = True
            btnUltPag.Enabled = True
        End If

        ' The spinner shows the page number counting from 1.
        Me.NumericUpDown1.Value = (Me.PrintPreviewControl1.StartPage + 1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagSig.Click
        Me.PrintPreviewControl1.StartPage = Me.PrintPreviewControl1.StartPage + 1
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Turns the 1-based spinner value back into the zero-based StartPage.
        Me.PrintPreviewControl1.StartPage = NumericUpDown1.Value - 1
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMas.Click
        TrackBar1.Value += 1
    End Sub

    Private Sub btnMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenos.Click
        Me.TrackBar1.Value -= 1
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Try
            ' Example: value 5 gives 5 / 5.3 + 0.1, about 1.04. Value 0 gives 0.1, which the "0%"
            ' check below replaces with 0.5. Any exception from setting the zoom is ignored.
            Me.PrintPreviewControl1.Zoom = (TrackBar1.Value / (TrackBar1.Value + 0.3)) + 0.1
        Catch f As Exception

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

        ' Each trackbar step counts as 10%, so value 5 shows "50%".
        lblValor.Text = TrackBar1.Value * 10 & "%"
        If lblValor.Text = "0%" Then
            Me.PrintPreviewControl1.Zoom = 0.5
        End If

    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

    End Sub

    Private Sub btnPrimPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimPag.Click
        Me.PrintPreviewControl1.StartPage = 0
    End Sub

    Private Sub btnUltPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltPag.Click
        ' Sets StartPage to pagina, one more than the last zero-based page index.
        Me.PrintPreviewControl1.StartPage = pagina
    End Sub

    Private Sub btn1Pag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1Pag.Click
        Me.PrintPreviewControl1.Columns = 1
        Me.PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.PrintPreviewControl1.Columns = 2
        Me.PrintPreviewControl1.Rows = 2
        Me.PrintPreviewControl1.Zoom = 0.2
    End Sub

    ''' <summary>
    ''' PrintPage and escribir keep their position in fields, so pagina, y, dato and paginasF are
    ''' reset before the dialog and again before each copy. Otherwise a copy would continue from
    ''' where the last run stopped.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            pagina = 0
            Me.y = 185
            dato = 0
            paginasF = 1
            Dim qq As Integer
            PrintDialog1.Document = PrintDocument1   'le mando la instancia del documento creado
            If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings   'configuracion de la impresora
                Dim copias As Integer = PrintDialog1.PrinterSettings.Copies  'numero de copias
                ' The copy count is saved first. Each copy is then printed as its own one-copy job
                ' in the loop below, with a ControladorImpresion as its print controller.
                PrintDocument1.PrinterSettings.Copies = 1
                For qq = 1 To copias  'ciclo repetitivo el numero de copias
                    pagina = 0
                    Me.y = 185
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
        ' PrintPage raised NumericUpDown1.Maximum to the last page number, so that maximum is the
        ' page count of the finished run.
        Me.totalPaginas = CInt(Me.NumericUpDown1.Maximum)
    End Sub

#End Region
    
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.PrintPreviewControl1.Columns = 2
        Me.PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub
End Class
