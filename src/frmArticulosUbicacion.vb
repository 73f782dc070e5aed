' Builds a printable report of the products in the dgvProductos grid under a location heading,
' shows it in a print preview, and prints it. Load sets limiteTotal from the grid's row count.
' Each PrintPage call hands a slice of rows to escribir, which draws them and moves dato past that
' slice. Page state lives in fields (pagina, dato, paginasF, y), so printing resets them before
' every pass. The other handlers keep the preview's page number, navigation buttons and zoom
' trackbar in step.
Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop
Public Class frmArticulosUbicacion
  ''' <summary>
  ''' Number of pages rendered in the current pass; it also bounds the page spinner and the
  ''' navigation buttons.
  ''' </summary>
  Dim pagina As Integer
  Dim documento As Printing.PrintPageEventArgs
  ''' <summary>
  ''' Index of the grid row that starts the next page; PrintPage and escribir advance it together.
  ''' </summary>
  Dim dato As Integer = 0
  Dim paginasF As Integer = 1
  Public Shared conFoto As Boolean = False
  Public Shared limiteTotal As Integer
  Public Shared Ubicacion As String = ""
  Public Shared titulo As String
  Dim y As Integer
  Dim totalPaginas As Integer
  Public Shared codigo As Integer
  Public Shared nombre As String

  Private Sub frmInformeCodigodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Conexion.ObtenerInfoEmpresa(Usuario.idEmpresa)
    ' Rows 0 to limiteTotal-1 are the ones printed, and the title reports this same count.
    limiteTotal = Me.dgvProductos.Rows.Count - 1
    y = 185
    pagina = 0
    Me.lblValor.Text = Me.TrackBar1.Value * 10 & "%"
    Me.PrintPreviewControl1.StartPage = 0
    Me.PrintPreviewControl1.Zoom = 0.45
    Me.btnPagAnt.Enabled = False
    Me.btnPrimPag.Enabled = False
    If Me.TrackBar1.Value = Me.TrackBar1.Maximum Then
      Me.btnMas.Enabled = False
    Else
      Me.btnMas.Enabled = True
    End If
    If Me.TrackBar1.Value = Me.TrackBar1.Minimum Then
      Me.btnMenos.Enabled = False
    Else
      Me.btnMenos.Enabled = True
    End If
  End Sub

  Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
    documento = e
    documento.HasMorePages = True
    pagina += 1
    Me.NumericUpDown1.Maximum = pagina
    ' Example with 5 rows per page and limiteTotal 12: page 1 draws rows 0-4, page 2 rows 5-9, and
    ' on page 3 the sum 15 is not below 12, so the slice is cut to end at 12 and draws rows 10-11.
    If dato + Informes.filasInformes < limiteTotal Then
      e.HasMorePages = escribir(e, dato, dato + Informes.filasInformes)
    Else
      e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato))
    End If
    ' escribir leaves dato at limite-1, so this increment makes the next page start exactly at
    ' limite.
    dato += 1
    If paginasF = pagina Then
      documento.HasMorePages = False
    End If
    ' The header and title are drawn after the rows; they still land above them because the title
    ' sits at y 170 and the first row at 230.
    Informes.crearEncabezado(documento, pagina)
    Using fuenteTitulo As New Font("Lucida Bright", 15, FontStyle.Bold)
    documento.Graphics.DrawString("Articulos por Ubicacion: " & Ubicacion & "      Total filas: " & (dgvProductos.Rows.Count - 1), fuenteTitulo, Brushes.Black, 30, 170)
    End Using

  End Sub

  ''' <summary>
  ''' Returns whether more pages follow. The result starts as limite &lt; limiteTotal and is forced
  ''' False once the last row is drawn. An empty slice draws nothing and returns False, so an empty
  ''' grid yields a single page with only header and title.
  ''' </summary>
  Function escribir(ByRef e As Printing.PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
    Dim condicion As Boolean = limite < limiteTotal
    y = 230
    Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)

    For i As Integer = valor To limite - 1
      documento.Graphics.DrawString("Articulo No. " & dgvProductos.Item(0, i).Value & "    Cod. Barras: " & dgvProductos.Item(1, i).Value & "   Nombre: " & (dgvProductos.Item(2, i).Value), fuente, Brushes.Black, 30, y)
      documento.Graphics.DrawString("Tipo: " & dgvProductos.Item(3, i).Value & "    Presentacion: " & dgvProductos.Item(6, i).Value & "   Ubicacion: " & dgvProductos.Item(8, i).Value, fuente, Brushes.Black, 30, y + 25)
      documento.Graphics.DrawString("Cantidad: " & dgvProductos.Item(4, i).Value & "    Descripcion: " & dgvProductos.Item(5, i).Value, fuente, Brushes.Black, 30, y + 50)
      If conFoto = True Then
        ' The picture is fetched by the article number in column 0 and drawn at the right edge;
        ' the stream and image are disposed after each row.
        Using flujo As System.IO.Stream = Usuario.ObtenerImagenArticulo(dgvProductos.Item(0, i).Value), imagen As Image = Image.FromStream(flujo)
          documento.Graphics.DrawImage(imagen, 720, y - 5, 78, 78)
        End Using
      End If
      documento.Graphics.DrawLine(Pens.Black, 30, y + 80, 800, y + 80)
      y += 100
      If i = limiteTotal - 1 Then
        condicion = False
      End If

    Next
    End Using
    dato = limite - 1
    paginasF += 1
    Return condicion
  End Function

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
    Me.PrintPreviewControl1.StartPage -= 1
  End Sub

  Private Sub PrintPreviewControl1_StartPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.StartPageChanged
    If Me.PrintPreviewControl1.StartPage = 0 Then
      Me.btnPagAnt.Enabled = False
      Me.btnPrimPag.Enabled = False
    Else
      Me.btnPagAnt.Enabled = True
      Me.btnPrimPag.Enabled = True
    End If
    ' pagina-1 is the zero-based index of the last rendered page, so the forward buttons turn off
    ' there.
    If Me.PrintPreviewControl1.StartPage = pagina - 1 Then
      Me.btnPagSig.Enabled = False
      Me.btnUltPag.Enabled = False
    Else
      Me.btnPagSig.Enabled = True
      Me.btnUltPag.Enabled = True
    End If
    ' The spinner is one-based while StartPage is zero-based; the ValueChanged handler below maps
    ' it back the other way.
    Me.NumericUpDown1.Value = Me.PrintPreviewControl1.StartPage + 1
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagSig.Click
    Me.PrintPreviewControl1.StartPage += 1
  End Sub

  Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
    ' The spinner's Maximum is set to pagina during rendering, so it cannot point past the last
    ' rendered page.
    Me.PrintPreviewControl1.StartPage = Me.NumericUpDown1.Value - 1
  End Sub

  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMas.Click
    Me.TrackBar1.Value += 1
  End Sub

  Private Sub btnMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenos.Click
    Me.TrackBar1.Value -= 1
  End Sub

  Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
    Try
      ' Zoom grows with the trackbar but flattens out: value 1 gives about 0.87 and value 10 about
      ' 1.07.
      Me.PrintPreviewControl1.Zoom = (Me.TrackBar1.Value / (Me.TrackBar1.Value + 0.3)) + 0.1
    Catch ex As Exception
    End Try
    If Me.TrackBar1.Value = Me.TrackBar1.Maximum Then
      Me.btnMas.Enabled = False
    Else
      Me.btnMas.Enabled = True
    End If
    If Me.TrackBar1.Value = Me.TrackBar1.Minimum Then
      Me.TrackBar1.Value = 0
      Me.btnMenos.Enabled = False
    Else
      Me.btnMenos.Enabled = True
    End If
    Me.lblValor.Text = Me.TrackBar1.Value * 10 & "%"
    ' At 0 the formula would give 0.1, so the zoom is replaced with 0.5.
    If Me.lblValor.Text = "0%" Then
      Me.PrintPreviewControl1.Zoom = 0.5
    End If
  End Sub

  Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
  End Sub

  Private Sub btnPrimPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimPag.Click
    Me.PrintPreviewControl1.StartPage = 0
  End Sub

  Private Sub btnUltPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltPag.Click
    Me.PrintPreviewControl1.StartPage = pagina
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

      pagina = 0
      y = 185
      dato = 0
      paginasF = 1
      PrintDialog1.Document = PrintDocument1
      If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
        PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Dim copias As Integer = PrintDialog1.PrinterSettings.Copies
        ' Copies are produced by printing the whole document once per requested copy, each time
        ' with one copy set on the printer.
        PrintDocument1.PrinterSettings.Copies = 1
        For i As Integer = 1 To copias
          ' Counters are reset before each copy because PrintPage continues from whatever values
          ' the previous pass left.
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
    ' After a pass, the spinner's Maximum equals the last page number that PrintPage reached.
    totalPaginas = NumericUpDown1.Maximum
  End Sub

  Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
    PrintPreviewControl1.Columns = 2
    PrintPreviewControl1.Rows = 1
    PrintPreviewControl1.Zoom = 0.45
  End Sub

End Class
