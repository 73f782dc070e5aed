Imports System.Drawing.Printing

''' <summary>
''' The caller sets the Shared fields before showing the form. Because they are Shared, they keep
''' their values for the next opening.
''' </summary>
Public Class frmArticulosTipo
    Dim pagina As Integer 'numero de pagina actual
    'Variable para resivir el lote actualy mandarlo a imprimir
    Dim documento As System.Drawing.Printing.PrintPageEventArgs
    Dim dato As Integer = 0 ' se declara y se inicializa para tomar el valor de pais en el for 
    Dim paginasF As Integer = 1 'variable q controla el hasmorepages
    Public Shared limiteTotal As Integer 'almacena limite de las filas del datagrid
    Public Shared titulo As String
    Dim y As Integer
    Dim totalPaginas As Integer
    Public Shared codigo As Integer
    Public Shared nombre As String
    Public Shared conFoto As Boolean = False
    Public Shared tipo As String = ""


    'Eventos del Zoom
    Private Sub frmInformeCodigodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ObtenerInfoEmpresa(idEmpresa)

        'Aqui todo lo relacionado con el limite de las filas el numero de busqeudas
        limiteTotal = dgvProductos.Rows.Count - 1

        y = 185
        pagina = 0
        lblValor.Text = CStr(TrackBar1.Value) & "%"

        'Variables Nuevas de PRINT PREVIEW
        PrintPreviewControl1.StartPage = 0
        PrintPreviewControl1.Zoom = 0.45

        btnPagAnt.Enabled = False
        btnPrimPag.Enabled = False
        'Si el Valor del Tracbar es igual al valor maximo deshabilita el boton mas
        If TrackBar1.Value = TrackBar1.Maximum Then
            btnMas.Enabled = False
        Else
            btnMas.Enabled = True
        End If
        'Si el Valor del Tracbar es igual al valor minimo deshabilita el boton menos
        If TrackBar1.Value = TrackBar1.Minimum Then
            btnMenos.Enabled = False
        Else
            btnMenos.Enabled = True
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' escribir draws through documento rather than its own argument, so this assignment must
        ' come before that call.
        documento = e
        documento.HasMorePages = True
        pagina += 1
        ' The page spinner's upper bound grows with each rendered page and equals the page count
        ' once rendering ends.
        NumericUpDown1.Maximum = pagina

        'variables asignadas
        'Condicion para definir limite del for dependiendo del numero de paggina


        If dato + filasInformes < limiteTotal Then
            e.HasMorePages = escribir(e, dato, dato + filasInformes)
        Else
            e.HasMorePages = escribir(e, dato, dato + (limiteTotal - dato))
        End If
        dato = dato + 1
        'condiciona el hasMorepagas del pageIndex para evitar se cicle al final del reporte
        If paginasF = pagina Then
            documento.HasMorePages = False
        End If

        'Dibuja un enacbezado variable
        crearEncabezado(documento, pagina)
        Using fuenteTitulo As New Font("Lucida Bright", 15, FontStyle.Bold)
            documento.Graphics.DrawString("Articulos de tipo: " & tipo & "      Total filas: " & (dgvProductos.Rows.Count - 1), _
                                          fuenteTitulo, Brushes.Black, 30, 170)
        End Using

    End Sub

    'Funcion para escribir los productos
    Public Function escribir(ByRef e As PrintPageEventArgs, ByVal valor As Integer, ByVal limite As Integer)
        Dim ban As Boolean = limite < limiteTotal
        y = 230

        'Escribir los articulos
        Using fuente As New Font("Lucida Bright", 9, FontStyle.Regular)
        For i = valor To limite - 1
            ' These indices fix the grid layout: 0 number, 1 barcode, 2 name, 3 type, 4 quantity,
            ' 5 description, 6 presentation, 8 location.
            documento.Graphics.DrawString("Articulo No. " & dgvProductos.Item(0, i).Value & "    " & "Cod. Barras: " _
                                                 & dgvProductos.Item(1, i).Value & "   Nombre: " & dgvProductos.Item(2, i).Value, _
                                                 fuente, Brushes.Black, 30, y)
            documento.Graphics.DrawString("Tipo: " & dgvProductos.Item(3, i).Value & "    " & "Presentacion: " _
                                                 & dgvProductos.Item(6, i).Value & "   Ubicacion: " & dgvProductos.Item(8, i).Value, _
                                                  fuente, Brushes.Black, 30, y + 25)
            documento.Graphics.DrawString("Cantidad: " & dgvProductos.Item(4, i).Value & "    " & "Descripcion: " _
                                                 & dgvProductos.Item(5, i).Value, _
                                                 fuente, Brushes.Black, 30, y + 50)
            ' dibujamos la foto
            If conFoto = True Then
                Using flujo As IO.Stream = ObtenerImagenArticulo(dgvProductos.Item(0, i).Value)
                    Using imagen As Image = Image.FromStream(flujo)
                        documento.Graphics.DrawImage(imagen, 720, y - 5, 78, 78)
                    End Using
                End Using
                documento.Graphics.DrawLine(Pens.Black, 30, y + 80, 800, y + 80)
            Else
                'dibujamos la linea negra
                documento.Graphics.DrawLine(Pens.Black, 30, y + 80, 800, y + 80)
            End If

            ' Each article takes 100 units: text at y, y+25 and y+50, the rule at y+80 and the
            ' photo from y-5. The first article starts at 230, below the title at 170.
            y += 100
            'Si el valor de i es igual al numero de filas devuelve false
            If i = limiteTotal - 1 Then ban = False

        Next
        End Using
        ' Together with the increment in PrintPage, this leaves dato at limite, so the next page
        ' starts on the first row not yet drawn. Changing either step alone repeats or skips a
        ' row.
        dato = limite - 1
        paginasF = paginasF + 1
        Return ban
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagAnt.Click
        ' This handles btnPagAnt, which is disabled on the first page, so StartPage is above 0
        ' here.
        PrintPreviewControl1.StartPage -= 1
    End Sub

    Private Sub PrintPreviewControl1_StartPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.StartPageChanged
        'Si estamos en la pagina 1 deshabilita los botones de atras o primera pagina
        If PrintPreviewControl1.StartPage = 0 Then
            btnPagAnt.Enabled = False
            btnPrimPag.Enabled = False
        Else
            btnPagAnt.Enabled = True
            btnPrimPag.Enabled = True
        End If

        'Si estamos en la utlima pagina, los botones se desabilita
        If PrintPreviewControl1.StartPage = pagina - 1 Then
            btnPagSig.Enabled = False
            btnUltPag.Enabled = False

        Else
            btnPagSig.Enabled = True
            btnUltPag.Enabled = True
        End If

        'Cada vez que cambia de pagina el Preview se actualiza el numericUpDown
        NumericUpDown1.Value = PrintPreviewControl1.StartPage + 1
    End Sub

    'DE Aqui en adelante todo es Zoom y printPreview
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagSig.Click
        PrintPreviewControl1.StartPage += 1 'Aumentamos en 1 la variable StartPage
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' The spinner's Minimum of 1 maps to StartPage 0.
        PrintPreviewControl1.StartPage = NumericUpDown1.Value - 1
    End Sub
    'ZOOM
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMas.Click

        ' TrackBar.Value throws outside Minimum to Maximum, so this relies on btnMas being
        ' disabled at Maximum.
        TrackBar1.Value += 1

    End Sub

    Private Sub btnMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenos.Click

        ' This relies on btnMenos being disabled at Minimum.
        TrackBar1.Value -= 1

    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        'Cuando el TrackBar le cambia el valor --> cambiar el valor del Zoom  del Preview.
        Try
            ' Value 0 gives 0.1, 1 gives about 0.87 and 20 gives about 1.09. The label below shows
            ' Value times 10, so it does not show the real zoom.
            PrintPreviewControl1.Zoom = (TrackBar1.Value) / (TrackBar1.Value + 0.3) + 0.1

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
        lblValor.Text = CStr(TrackBar1.Value * 10) & "%"
        ' At Value 0 the zoom becomes 0.5, which is larger than the 0.1 the formula gives.
        If lblValor.Text = "0%" Then PrintPreviewControl1.Zoom = 0.5
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        'Cuando desplazamos la barra utilizando el ScrollersAll.

    End Sub

    Private Sub btnPrimPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimPag.Click
        PrintPreviewControl1.StartPage = 0
    End Sub


    Private Sub btnUltPag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltPag.Click
        PrintPreviewControl1.StartPage = pagina
    End Sub


    Private Sub btn1Pag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1Pag.Click
        'cambiar cantidad de paginas en el preview control a 1 columnas 1 fila

        PrintPreviewControl1.Columns = 1
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'cambiar cantidad de paginas en el preview control a 2 columnas 2 fila
        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 2
        PrintPreviewControl1.Zoom = 0.2
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Imprimir en la impresora
        Try
            pagina = 0
            y = 185
            dato = 0
            paginasF = 1
            PrintDialog1.Document = PrintDocument1
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                Dim copias As Integer = PrintDialog1.PrinterSettings.Copies
                PrintDocument1.PrinterSettings.Copies = 1
                For n = 1 To copias
                    ' PrintPage keeps its position in fields that the preview render has already
                    ' advanced, so they are reset before every Print call or the output would
                    ' start past the last row.
                    pagina = 0
                    y = 185
                    dato = 0
                    paginasF = 1
                    PrintDocument1.PrintController = New ControladorImpresion
                    PrintDocument1.Print()
                Next
            End If

        Catch ex As Exception
            MsgBox(ex.Message, 48, Me.Text)
        End Try
    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        'Si la impresion finaliza obtinemos el total de paginas
        totalPaginas = NumericUpDown1.Maximum

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'cambiar cantidad de paginas en el preview control a 2 columnas 1 fila

        PrintPreviewControl1.Columns = 2
        PrintPreviewControl1.Rows = 1
        PrintPreviewControl1.Zoom = 0.45
    End Sub

End Class
'Fin del Form
