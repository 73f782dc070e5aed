' Main MDI window of the application: hovering a module button grows it and shows its caption,
' clicking a button or menu item opens the matching child form inside this window, and a dashboard
' panel shows statistics that Conexion loads. Both hover effects share state. efectoEntrar or
' efectoSalir records the target button, resets the counters and starts Timer1, and each Timer1
' tick then resizes that one button. cargarform fills the company, trial, user and clock labels,
' starts Timer2 and then calls estadisticas, while the Load handler only sets the background
' through cargarfondo. Exit, logout and company change all ask for confirmation, and the dashboard
' and background choices are kept in My.Settings.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing
Public Class frmPrincipal
    ''' <summary>
    ''' Base width and height in pixels that the hover animation starts from; efectoSalir and the
    ''' end of the shrink branch put the button back to these values.
    ''' </summary>
    Dim ancho As Integer = 48
    Dim alto As Integer = 48
    ''' <summary>
    ''' Step size of the animation, raised by 3 on each active tick, so a button changes by 3, 6, 9
    ''' and 12 pixels over four ticks.
    ''' </summary>
    Dim tamaño = 0
    ''' <summary>
    ''' Tick counter for the current animation, reset by both effects; the growth stops on the tick
    ''' where it reaches 4, which is the fifth tick.
    ''' </summary>
    Dim segundos = 0
    ''' <summary>
    ''' Mode read by Timer1_Tick: 0 runs the growth branch and 1 runs the shrink branch.
    ''' </summary>
    Dim crecer = 0
    ''' <summary>
    ''' Button that the running animation resizes; each call to efectoEntrar or efectoSalir replaces
    ''' it.
    ''' </summary>
    Dim boton As Button
    Dim cerras As String
    'Variables para conectar
    Public Shared servidor As String
    Public Shared basededatos As String
    Public Shared security As String
    Public Shared user As String
    Public Shared password As String


#Region "Efecto Principal"
    'Procedimiento que crea el efecto de entrada
    Public Sub efectoEntrar(ByRef botonP As Button, ByVal texto As String, ByVal orden As Integer)
        ' All three counters are reset because both effects share them, so a new hover restarts
        ' the growth from step zero even if an earlier animation was still ticking.
        segundos = 0
        tamaño = 0
        crecer = 0
        boton = botonP
        Timer1.Enabled = True
        Label1.Text = texto
        Label1.Visible = True
        ' The caption is placed under the button's slot at x = 3 + orden * 80, so orden 3
        ' (Salidas) puts it at x 243, y 80.
        Label1.Location = New Point(3 + orden * 80, 80)
    End Sub

    'Procedimiento que crea el efecto de voltear
    Public Sub efectoSalir(ByRef botonP As Button)
        segundos = 0
        tamaño = 0
        crecer = 1
        boton = botonP
        Timer1.Enabled = True
        ' The button is put back to 48 by 48 at once, before any tick runs, and the caption is
        ' hidden.
        botonP.Width = ancho
        botonP.Height = alto
        Label1.Visible = False
    End Sub

    'Timer
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Si crecer es 0, hara el efecto de entrada
        If crecer = 0 Then

            'Mientras los segundos sea menor o igual que 3, crecera.
            If segundos <= 3 Then
                ' Four growth ticks (segundos 0 to 3) add 3, 6, 9 and 12 pixels, taking a 48 by 48
                ' button to 78 by 78.
                tamaño += 3
                boton.Width += tamaño
                boton.Height += tamaño
            ElseIf segundos = 4 Then
                ' Stopping here leaves the button at its grown size until the matching MouseLeave
                ' calls efectoSalir.
                Timer1.Enabled = False
            End If
        Else
            'Si es 1, pondra el efecto de voltear hacia abajo

            'Mientras los segundos sea menor o igual que 3, disminuira
            If boton.Width >= 88 And boton.Height >= 85 Then
                ' This branch shrinks by the same 3, 6, 9, 12 steps, then on the fifth tick snaps
                ' the button to ancho by alto and stops the timer; it only acts while the button
                ' is at least 88 wide and 85 high.
                If segundos <= 3 Then
                    tamaño += 3
                    boton.Width -= tamaño
                    boton.Height -= tamaño
                ElseIf segundos = 4 Then
                    Timer1.Enabled = False
                    boton.Width = ancho
                    boton.Height = alto
                End If
            End If
        End If
        'Siempre aumentamos segundos
        segundos += 1
    End Sub

    'Entrar

    Private Sub btnAceptar_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmpresa.MouseEnter
        ' Each module button pairs the animation with its highlighted image (the resource ending
        ' in 2); orden 1 puts the caption at x 83.
        efectoEntrar(btnEmpresa, "Empresa", 1)
        btnEmpresa.BackgroundImage = My.Resources.Empresa2
    End Sub

    Private Sub btnAceptar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmpresa.MouseLeave
        ' Leaving undoes both changes: efectoSalir resets the size and the normal image comes
        ' back.
        efectoSalir(btnEmpresa)
        btnEmpresa.BackgroundImage = My.Resources.Empresa
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArticulos.MouseEnter
        ' Orden 2 puts the caption at x 163.
        efectoEntrar(btnArticulos, "Articulos", 2)
        btnArticulos.BackgroundImage = My.Resources.Articulos2

    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArticulos.MouseLeave
        efectoSalir(btnArticulos)
        btnArticulos.BackgroundImage = My.Resources.Articulos
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalidas.MouseEnter
        ' Orden 3 puts the caption at x 243.
        efectoEntrar(btnSalidas, "Salidas", 3)
        btnSalidas.BackgroundImage = My.Resources.Salidas2
    End Sub

    Private Sub btnSalidas_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalidas.MouseLeave
        efectoSalir(btnSalidas)
        btnSalidas.BackgroundImage = My.Resources.Salidas
    End Sub

    Private Sub btnEntradas_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEntradas.MouseEnter
        ' Orden 4 puts the caption at x 323.
        efectoEntrar(btnEntradas, "Entradas", 4)
        btnEntradas.BackgroundImage = My.Resources.Entradas2
    End Sub

    Private Sub btnEntradas_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEntradas.MouseLeave
        efectoSalir(btnEntradas)
        btnEntradas.BackgroundImage = My.Resources.Entradas
    End Sub


    Private Sub btnTipos_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTipos.MouseEnter
        efectoEntrar(btnTipos, "Tipos", 5)
        ' The Tipos button uses the Tipo and Tipo2 resources.
        btnTipos.BackgroundImage = My.Resources.Tipo2
    End Sub

    Private Sub btnTipos_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTipos.MouseLeave
        efectoSalir(btnTipos)
        btnTipos.BackgroundImage = My.Resources.Tipo
    End Sub

    Private Sub btnPresentaciones_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPresentaciones.MouseEnter
        ' Orden 6 puts the caption at x 483.
        efectoEntrar(btnPresentaciones, "Presentaciones", 6)
        btnPresentaciones.BackgroundImage = My.Resources.Presentaciones2

    End Sub

    Private Sub btnPresentaciones_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPresentaciones.MouseLeave
        efectoSalir(btnPresentaciones)
        btnPresentaciones.BackgroundImage = My.Resources.Presentaciones

    End Sub

    Private Sub btnUbicaciones_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUbicaciones.MouseEnter
        efectoEntrar(btnUbicaciones, "Ubicaciones", 7)
        btnUbicaciones.BackgroundImage = My.Resources.Ubicaciones2
    End Sub

    Private Sub btnUbicaciones_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUbicaciones.MouseLeave
        efectoSalir(btnUbicaciones)
        btnUbicaciones.BackgroundImage = My.Resources.Ubicaciones
    End Sub

    Private Sub btnInformes_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInformes.MouseEnter
        efectoEntrar(btnInformes, "Informes", 8)
        ' The Informes button uses the Reportes and Reportes2 resources.
        btnInformes.BackgroundImage = My.Resources.Reportes2
    End Sub

    Private Sub btnInformes_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInformes.MouseLeave
        efectoSalir(btnInformes)
        btnInformes.BackgroundImage = My.Resources.Reportes
    End Sub

    Private Sub btnHerramientas_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHerramientas.MouseEnter
        efectoEntrar(btnHerramientas, "Herramientas", 9)
        btnHerramientas.BackgroundImage = My.Resources.Herramientas2
    End Sub

    Private Sub btnHerramientas_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHerramientas.MouseLeave
        efectoSalir(btnHerramientas)
        btnHerramientas.BackgroundImage = My.Resources.Herramientas
    End Sub

    Private Sub btnOpciones_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpciones.MouseEnter
        ' Orden 10 is the last slot, with the caption at x 803.
        efectoEntrar(btnOpciones, "Opciones", 10)
        btnOpciones.BackgroundImage = My.Resources.Opciones2
    End Sub


    Private Sub btnOpciones_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpciones.MouseLeave
        efectoSalir(btnOpciones)
        btnOpciones.BackgroundImage = My.Resources.Opciones
    End Sub

#End Region


    ''' <summary>
    ''' Public, so other forms can call it; it reads Usuario fields, which must already hold the
    ''' session's values, or the labels show them empty.
    ''' </summary>
    Public Sub cargarform()
        lblEmpresa.Text = Usuario.nombreEmpresa
        ' This first trial or registered text is always replaced by the Serial check below, which
        ' sets lblRegistro again in both branches.
        If My.Settings.registrado = "no" Then
            lblRegistro.Text = "Producto de Evaluación: Quedan " & Usuario.cantidad & " dias"
        Else
            lblRegistro.Text = "Producto Registrado"
        End If

        ' lblVersion's starting text must contain {0} and {1}. After the first call those
        ' placeholders are gone, so later calls leave the label as it is; for example 'Versión
        ' {0}.{1}' with version 2.3 becomes 'Versión 2.3'.
        lblVersion.Text = String.Format(lblVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        lblUsuario.Text = "Usuario: " & Usuario.nombreUsuario
        lblPermiso.Text = "Perfil: " & Usuario.nivel

        ' LocalTime is a Date turned into text in the current culture; Timer2 keeps refreshing it.
        lblhora.Text = My.Computer.Clock.LocalTime

        If My.Settings.Serial = "Evaluacion" Then
            ' Days left are fechaFinal minus now. TotalDays is a Double rounded to the nearest
            ' Integer, so 4.6 days shows as 5, and an end date already past gives a negative
            ' count.
            Dim resta As TimeSpan = CDate(My.Settings.fechaFinal) - Now
            Dim dias As Integer = resta.TotalDays
            lblRegistro.Text = "Producto de Evaluación: Queda(n) " & dias & " dia(s)"
            ' Only the evaluation branch updates Usuario.cantidad, so code that reads it later
            ' sees the recomputed count.
            Usuario.cantidad = dias
        Else
            lblRegistro.Text = "Producto Registrado"
        End If

        Timer2.Enabled = True

        ' Statistics load last, after the labels, and only when mostrarEstadisticas is 'Si'.
        estadisticas()
    End Sub
    ''' <summary>
    ''' Rebuilds the dashboard grids. Conexion fills the source grids DataGridView4, DataGridView2,
    ''' dgvSalidasMes and dgvEntradasMes, and this method copies them into display grids with their
    ''' own columns. It turns the first column's value into a name and month numbers into Spanish
    ''' month names.
    ''' </summary>
    Public Sub estadisticas()


        ' Any value other than 'Si' hides the panel and shows Button4, so the user can switch the
        ' dashboard back on.
        If My.Settings.mostrarEstadisticas = "Si" Then
            Panel3.Visible = True
            Button4.Visible = False

            Conexion.ArticulosSin(dgvArticulosSin)

            ' Columns are removed from the last index down, once per column, so each RemoveAt
            ' index is still valid; with no columns left the grid also holds no old rows before it
            ' is rebuilt.
            Dim c As Integer = DataGridView5.Columns.Count - 1
            For i As Integer = 0 To DataGridView5.Columns.Count - 1
                DataGridView5.Columns.RemoveAt(c)
                c -= 1
            Next
            Conexion.ArticulosMasSalidas(DataGridView4)
            DataGridView5.Columns.Add("Articulo", "Articulo")
            DataGridView5.Columns.Add("Cantidad", "Cantidad")
            ' One empty row is added per source row, so the display and source grids line up by
            ' index for the copy below.
            For i As Integer = 0 To DataGridView4.Rows.Count - 1
                DataGridView5.Rows.Add()
            Next
            For i As Integer = 0 To DataGridView5.Rows.Count - 1
                ' Column 0 of the source goes through Conexion.nombreProducto to get the name
                ' shown, and column 1 is copied as the quantity.
                DataGridView5.Item(0, i).Value = Conexion.nombreProducto(DataGridView4.Item(0, i).Value)
                DataGridView5.Item(1, i).Value = DataGridView4.Item(1, i).Value
            Next

            ' Same clear and rebuild as above, this time for entries, with DataGridView2 as the
            ' source and DataGridView3 as the display grid.
            Dim t As Integer = DataGridView3.Columns.Count - 1
            For i As Integer = 0 To DataGridView3.Columns.Count - 1
                DataGridView3.Columns.RemoveAt(t)
                t -= 1
            Next
            Conexion.ArticulosMasEntradas(DataGridView2)
            DataGridView3.Columns.Add("Articulo", "Articulo")
            DataGridView3.Columns.Add("Cantidad", "Cantidad")
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                DataGridView3.Rows.Add()
            Next
            For i As Integer = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Item(0, i).Value = Conexion.nombreProducto(DataGridView2.Item(0, i).Value)
                DataGridView3.Item(1, i).Value = DataGridView2.Item(1, i).Value
            Next

            ' Both monthly source grids are filled before their display grids are rebuilt; each
            ' source row is read as year, month number, quantity.
            Conexion.salidasMes(dgvSalidasMes)
            Conexion.EntradasMes(dgvEntradasMes)

            Dim c1 As Integer = dgvSM.Columns.Count - 1
            For i As Integer = 0 To dgvSM.Columns.Count - 1
                dgvSM.Columns.RemoveAt(c1)
                c1 -= 1
            Next
            Dim mes As Object

            dgvSM.Columns.Add("Año", "Año")
            dgvSM.Columns.Add("Mes", "Mes")
            dgvSM.Columns.Add("Cantidad", "Cantidad")
            For i As Integer = 0 To dgvSalidasMes.Rows.Count - 1
                ' Rows are added and filled in one pass, so dgvSM ends with exactly one row per
                ' source row.
                dgvSM.Rows.Add()
                dgvSM.Item(0, i).Value = dgvSalidasMes.Item(0, i).Value
                mes = dgvSalidasMes.Item(1, i).Value
                ' Month numbers 1 to 12 become Spanish names, and any other value leaves the Mes
                ' cell empty while year and quantity are still copied; a source row with month 4
                ' and quantity 15 shows Abril and 15.
                If mes = 1 Then
                    dgvSM.Item(1, i).Value = "Enero"
                ElseIf mes = 2 Then
                    dgvSM.Item(1, i).Value = "Febrero"
                ElseIf mes = 3 Then
                    dgvSM.Item(1, i).Value = "Marzo"
                ElseIf mes = 4 Then
                    dgvSM.Item(1, i).Value = "Abril"
                ElseIf mes = 5 Then
                    dgvSM.Item(1, i).Value = "Mayo"
                ElseIf mes = 6 Then
                    dgvSM.Item(1, i).Value = "Junio"
                ElseIf mes = 7 Then
                    dgvSM.Item(1, i).Value = "Julio"
                ElseIf mes = 8 Then
                    dgvSM.Item(1, i).Value = "Agosto"
                ElseIf mes = 9 Then
                    dgvSM.Item(1, i).Value = "Septiembre"
                ElseIf mes = 10 Then
                    dgvSM.Item(1, i).Value = "Octubre"
                ElseIf mes = 11 Then
                    dgvSM.Item(1, i).Value = "Noviembre"
                ElseIf mes = 12 Then
                    dgvSM.Item(1, i).Value = "Diciembre"
                End If
                dgvSM.Item(2, i).Value = dgvSalidasMes.Item(2, i).Value
            Next

            '------------------

            Dim c4 As Integer = dgvEM.Columns.Count - 1
            ' dgvEM is cleared the same way, last column first, before its three columns are added
            ' again.
            For i As Integer = 0 To dgvEM.Columns.Count - 1
                dgvEM.Columns.RemoveAt(c4)
                c4 -= 1
            Next
            Dim mesE As Object

            dgvEM.Columns.Add("Año", "Año")
            dgvEM.Columns.Add("Mes", "Mes")
            dgvEM.Columns.Add("Cantidad", "Cantidad")
            For i As Integer = 0 To dgvEntradasMes.Rows.Count - 1
                dgvEM.Rows.Add()
                dgvEM.Item(0, i).Value = dgvEntradasMes.Item(0, i).Value
                mesE = dgvEntradasMes.Item(1, i).Value
                ' Same mapping as for dgvSM, so entries and exits show months in the same form.
                If mesE = 1 Then
                    dgvEM.Item(1, i).Value = "Enero"
                ElseIf mesE = 2 Then
                    dgvEM.Item(1, i).Value = "Febrero"
                ElseIf mesE = 3 Then
                    dgvEM.Item(1, i).Value = "Marzo"
                ElseIf mesE = 4 Then
                    dgvEM.Item(1, i).Value = "Abril"
                ElseIf mesE = 5 Then
                    dgvEM.Item(1, i).Value = "Mayo"
                ElseIf mesE = 6 Then
                    dgvEM.Item(1, i).Value = "Junio"
                ElseIf mesE = 7 Then
                    dgvEM.Item(1, i).Value = "Julio"
                ElseIf mesE = 8 Then
                    dgvEM.Item(1, i).Value = "Agosto"
                ElseIf mesE = 9 Then
                    dgvEM.Item(1, i).Value = "Septiembre"
                ElseIf mesE = 10 Then
                    dgvEM.Item(1, i).Value = "Octubre"
                ElseIf mesE = 11 Then
                    dgvEM.Item(1, i).Value = "Noviembre"
                ElseIf mesE = 12 Then
                    dgvEM.Item(1, i).Value = "Diciembre"
                End If
                dgvEM.Item(2, i).Value = dgvEntradasMes.Item(2, i).Value
            Next
        Else
            Panel3.Visible = False
            Button4.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Applies the background named in My.Settings.fondo; a value other than the three handled
    ''' keeps the current image but still sets Stretch.
    ''' </summary>
    Public Sub cargarfondo()

        If My.Settings.fondo = "Defecto" Then
            Me.BackgroundImage = My.Resources.fondo
        ElseIf My.Settings.fondo = "Ninguno" Then
            Me.BackgroundImage = My.Resources.sinImagen
        ElseIf My.Settings.fondo = "Personalizado" Then
            Dim d4 As Boolean
            ' Existence is checked at Background\fondo.jpg under the application folder, while the
            ' image itself is read from My.Settings.rutaFondo.
            d4 = My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Background\fondo.jpg")
            If d4 = True Then
                ' The loaded image is copied and closed, so the file is not kept open while it is
                ' the background, and the previous background is released.
                Dim anterior As System.Drawing.Image = Me.BackgroundImage
                Using img As System.Drawing.Image = System.Drawing.Image.FromFile(My.Settings.rutaFondo)
                    Me.BackgroundImage = New System.Drawing.Bitmap(img)
                End Using
                If anterior IsNot Nothing Then anterior.Dispose()
            Else
                ' When the file is missing the choice falls back to 'Defecto' and the stored path
                ' is cleared and saved, so later calls take the default branch directly.
                My.Settings.fondo = "Defecto"
                My.Settings.rutaFondo = ""
                My.Settings.Save()
                Me.BackgroundImage = My.Resources.fondo
            End If
        End If
        ' Stretch is applied in every case, so whichever image is chosen fills the client area.
        Me.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    ''' <summary>
    ''' Load only sets the background; labels, clock and statistics wait for cargarform.
    ''' </summary>
    Private Sub frmPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'cargamos el fondo
        cargarfondo()

    End Sub

    Private Sub btnArticulos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArticulos.Click
        frmArticulos.MdiParent = Me
        frmArticulos.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Nombre As String
        Nombre = Text
        Dim Respuesta As MsgBoxResult
        Respuesta = MsgBox("Desea salir de la aplicacion?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, Nombre)
        ' Yes stops the program at once with End, which runs no further code such as FormClosing
        ' and so does not ask again; No and Cancel do nothing.
        If Respuesta = MsgBoxResult.Yes Then
            End
        Else

        End If
    End Sub

    ''' <summary>
    ''' Hover captions share lblInfo2, moved to a fixed point for each button: Salir at x 127,
    ''' Cerrar Sesion at 46 and Ayuda at 31, all at y 63.
    ''' </summary>
    Private Sub Button1_MouseEnter_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        lblInfo2.Visible = True
        lblInfo2.Text = "Salir"
        lblInfo2.Location = New Point(127, 63)
    End Sub


    ''' <summary>
    ''' Leaving any of these buttons just hides the shared caption.
    ''' </summary>
    Private Sub Button1_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        lblInfo2.Visible = False
    End Sub

    Private Sub Button2_MouseEnter_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        lblInfo2.Visible = True
        lblInfo2.Text = "Cerrar Sesion"
        lblInfo2.Location = New Point(46, 63)
    End Sub

    Private Sub btnAyuda_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAyuda.MouseEnter
        lblInfo2.Visible = True
        lblInfo2.Text = "Ayuda"
        lblInfo2.Location = New Point(31, 63)
    End Sub

    Private Sub btnAyuda_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAyuda.MouseLeave
        lblInfo2.Visible = False
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        lblInfo2.Visible = False
    End Sub

    Private Sub btnTipos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTipos.Click
        frmTipos.MdiParent = Me
        frmTipos.Show()
    End Sub

    Private Sub btnPresentaciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPresentaciones.Click
        frmPresentaciones.MdiParent = Me
        frmPresentaciones.Show()
    End Sub

    Private Sub btnUbicaciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUbicaciones.Click
        frmUbicaciones.MdiParent = Me
        frmUbicaciones.Show()
    End Sub

    Private Sub btnSalidas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalidas.Click
        frmSalidas.MdiParent = Me
        frmSalidas.Show()
    End Sub

    Private Sub btnEntradas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntradas.Click
        frmEntradas.MdiParent = Me
        frmEntradas.Show()
    End Sub

    Private Sub btnHerramientas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHerramientas.Click
        frmHerramientas.MdiParent = Me
        frmHerramientas.Show()
    End Sub

    Private Sub btnAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAyuda.Click
        frmAyuda.MdiParent = Me
        frmAyuda.Show()
    End Sub

    Private Sub btnOpciones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpciones.Click
        frmOpciones.MdiParent = Me
        frmOpciones.Show()
    End Sub


    Private Sub btnEmpresa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmpresa.Click
        frmEmpresa.MdiParent = Me
        ' Usuario.idEmpresa is passed to the form before it is shown, so it is set when the form
        ' appears.
        frmEmpresa.idEmpresa = Usuario.idEmpresa
        frmEmpresa.Show()
    End Sub

    ''' <summary>
    ''' Runs once cargarform has enabled Timer2, refreshing the clock label on each tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        lblhora.Text = My.Computer.Clock.LocalTime
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Nombre As String
        Nombre = Text
        Dim Respuesta As MsgBoxResult
        Respuesta = MsgBox("Desea cerrar sesion?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, Nombre)
        If Respuesta = MsgBoxResult.Yes Then
            ' Yes hides this window instead of closing it, so FormClosing and its exit prompt are
            ' not triggered, and the login form is shown.
            Me.Hide()
            frmLogin.Show()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Every close request asks first. Yes ends the program with End; No or Cancel sets e.Cancel,
    ''' so the window stays open.
    ''' </summary>
    Private Sub frmPrincipal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim Nombre As String
        Nombre = Text
        Dim Respuesta As MsgBoxResult
        Respuesta = MsgBox("Desea salir de la aplicacion?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, Nombre)
        If Respuesta = MsgBoxResult.Yes Then
            End
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Switches the dashboard off and saves 'No', so cargarform skips loading statistics from then
    ''' on; the background is also reloaded.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        cargarfondo()
        Panel3.Visible = False
        Button4.Visible = True
        My.Settings.mostrarEstadisticas = "No"
        My.Settings.Save()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        cargarfondo()
        Panel3.Visible = True
        Button4.Visible = False
        ' The setting is saved as 'Si' before estadisticas runs, because estadisticas checks it
        ' and would otherwise hide the panel again.
        My.Settings.mostrarEstadisticas = "Si"
        My.Settings.Save()
        estadisticas()
    End Sub

    Private Sub btnInformes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInformes.Click
        frmInformes.MdiParent = Me
        frmInformes.Show()
    End Sub

    Private Sub lblFondo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFondo.Click
        ' Fondo opens as a child window; the choice it stores takes effect when cargarfondo next
        ' runs.
        Fondo.MdiParent = Me
        Fondo.Show()
    End Sub


    ''' <summary>
    ''' Clicking the company name opens the same form as btnEmpresa, with the same idEmpresa.
    ''' </summary>
    Private Sub lblEmpresa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEmpresa.Click
        frmEmpresa.MdiParent = Me
        frmEmpresa.idEmpresa = Usuario.idEmpresa
        frmEmpresa.Show()
    End Sub

    Private Sub ntsNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsNuevo.Click
        Dim Nombre As String
        Nombre = Text
        Dim Respuesta As MsgBoxResult
        Respuesta = MsgBox("Desea cambiar de Empresa?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, Nombre)
        If Respuesta = MsgBoxResult.Yes Then
            Me.Hide()
            ' procedencia is set to 'Principal' before frmEmpresas is shown, and this window is
            ' only hidden, not closed.
            frmEmpresas.procedencia = "Principal"
            frmEmpresas.Show()
        Else

        End If
    End Sub

    Private Sub ntsDetalles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ntsDetalles.Click
        Dim Nombre As String
        Nombre = Text
        Dim Respuesta As MsgBoxResult
        ' Same logout path as Button2: hide this window and show the login form.
        Respuesta = MsgBox("Desea cerrar sesion?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, Nombre)
        If Respuesta = MsgBoxResult.Yes Then
            Me.Hide()
            frmLogin.Show()
        Else

        End If
    End Sub

    ''' <summary>
    ''' The menu items repeat the button actions, opening the same child forms with this window as
    ''' their parent.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Fondo.MdiParent = Me
        Fondo.Show()
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        frmEmpresa.MdiParent = Me
        ' As with btnEmpresa, idEmpresa is set before Show.
        frmEmpresa.idEmpresa = Usuario.idEmpresa
        frmEmpresa.Show()
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        frmArticulos.MdiParent = Me
        frmArticulos.Show()

    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        frmSalidas.MdiParent = Me
        frmSalidas.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        frmEntradas.MdiParent = Me
        frmEntradas.Show()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        frmTipos.MdiParent = Me
        frmTipos.Show()
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        frmPresentaciones.MdiParent = Me
        frmPresentaciones.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        frmUbicaciones.MdiParent = Me
        frmUbicaciones.Show()
    End Sub


    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        frmInformes.MdiParent = Me
        frmInformes.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        frmHerramientas.MdiParent = Me
        frmHerramientas.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Last menu entry, which opens the options form like btnOpciones.
        frmOpciones.MdiParent = Me
        frmOpciones.Show()
    End Sub
End Class
