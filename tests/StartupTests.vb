Imports Xunit
Imports MinoDor

' Inicio de sesión y periodo de evaluación, por los formularios como el programa los une.
Public Class StartupTests
    Implements IDisposable

    ' Lo que cambian las pruebas vuelve a su valor para las demás.
    Private ReadOnly fechaAntes As String = MinoDor.My.MySettings.Default.fechaFinal

    Public Sub Dispose() Implements IDisposable.Dispose
        MinoDor.My.MySettings.Default.fechaFinal = fechaAntes
        Permisos.editarPermisos = -1
        Permisos.editarServidor = -1
    End Sub

    ' Crea el usuario con frmNuevoUsuario; su botón Siguiente abre frmLogin.
    Private Function CrearUsuario(ByVal clave As String, Optional ByVal nombre As String = Nothing) As String
        If nombre Is Nothing Then nombre = "u_" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim f = MinoDor.My.MyProject.Forms.frmNuevoUsuario
        f.Show()
        f.txtUsuarioP.Text = nombre
        f.txtContraseñaP.Text = clave
        f.txtNombreCompleto.Text = "Usuario de prueba"
        f.Button9.PerformClick()
        f.Button11.PerformClick()
        ' frmEmpresas, tras el login, crea la primera empresa si no hay ninguna: que ya haya una.
        If Conexion.verificarEmpresa() = 0 Then
            Dim logo As New PictureBox With {.Image = New Drawing.Bitmap(8, 8)}
            Conexion.insertarEmpresa("900", "Empresa de prueba", "", "", 76001, 76, "", "", "", "", "", "", "", logo, "")
        End If
        Return nombre
    End Function

    Private Function Entrar(ByVal nombre As String, ByVal clave As String) As List(Of String)
        Dim login = MinoDor.My.MyProject.Forms.frmLogin
        login.txtUsuario.Text = nombre
        login.txtContraseña.Text = clave
        Return Dialogos.Responder(Sub() login.btnAceptar.PerformClick())
    End Function

    Private Sub Evaluacion(ByVal fechaFinal As String)
        MinoDor.My.MySettings.Default.Serial = "Evaluacion"
        MinoDor.My.MySettings.Default.fechaFinal = fechaFinal
        Usuario.nombreUsuario = Nothing
        Permisos.editarPermisos = 0
        Permisos.editarServidor = 0
    End Sub

    <Fact>
    Public Sub LoginCorrectoCargaUsuarioYPermisos()
        Evaluacion(Now.AddDays(10).ToString())
        Dim nombre As String = CrearUsuario("clave1")
        ' El _ del nombre no es un comodín: otra cuenta cuyo nombre encaja no entra en su lugar.
        CrearUsuario("clave1", nombre.Replace("_", "x"))
        Assert.Empty(Entrar(nombre, "clave1"))
        Assert.Equal(nombre, Usuario.nombreUsuario)
        Assert.Equal(CInt(True), Permisos.editarPermisos)
        ' editarServidor no tiene formulario (42 filas): conserva su valor.
        Assert.Equal(0, Permisos.editarServidor)
        Assert.Equal("Login", frmEmpresas.procedencia)
        Assert.False(MinoDor.My.MyProject.Forms.frmLogin.Visible)
        MinoDor.My.MyProject.Forms.frmEmpresas.Close()
    End Sub

    <Fact>
    Public Sub LoginRechazaClaveIncorrectaUsuarioDesconocidoYCampoVacio()
        Evaluacion(Now.AddDays(10).ToString())
        Dim nombre As String = CrearUsuario("clave1")
        Assert.Equal({"Usuario o contraseña incorrectos"}, Entrar(nombre, "otra"))
        Assert.Equal({"Usuario o contraseña incorrectos"}, Entrar("nadie" & nombre, "clave1"))
        Assert.Equal({"Por favor complete los datos obligatorios"}, Entrar(nombre, ""))
        Assert.Null(Usuario.nombreUsuario)
        Assert.Equal(0, Permisos.editarPermisos)
    End Sub

    <Fact>
    Public Sub RegistroMuestraDiasRestantesYPermiteContinuar()
        Evaluacion(Now.AddDays(10).AddHours(1).ToString())
        Dim f = MinoDor.My.MyProject.Forms.frmRegistro
        f.Show()
        Assert.Equal("Producto de Evaluación: Queda(n) 10 dia(s)", f.lblDias.Text)
        Assert.True(f.btnEvaluar.Visible)
        Assert.Equal(10, Usuario.cantidad)
        f.btnEvaluar.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ' Ayuda, dentro del programa: estado de la evaluación y registro que pide los datos obligatorios.
    <Fact>
    Public Sub AyudaMuestraLaEvaluacionYPideLosDatosParaRegistrar()
        Evaluacion(Now.AddDays(7).ToString())
        Usuario.cantidad = 7
        Dim f = MinoDor.My.MyProject.Forms.frmAyuda
        f.Show()
        Assert.Equal("Producto de Evaluación: Queda(n) 7 dia(s)", f.lblEstado.Text)
        Assert.Equal({"Por favor complete los datos obligatorios"}, Dialogos.Responder(Sub() f.btnRegistrar.PerformClick()))
        f.Close()
    End Sub

    ' Vencida o ilegible: solo Registrar o Salir, el login se niega y la fecha no se reinicia.
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub EvaluacionVencidaOFechaIlegibleBloquea(ByVal ilegible As Boolean)
        Dim nombre As String = CrearUsuario("clave1")
        Dim fecha As String = If(ilegible, "no es una fecha", Now.AddDays(-1).ToString())
        Evaluacion(fecha)
        Dim f = MinoDor.My.MyProject.Forms.frmRegistro
        f.Show()
        Assert.Equal("El periodo de evaluación ha terminado", f.lblDias.Text)
        Assert.False(f.btnEvaluar.Visible)
        Assert.True(f.btnRegistrar.Visible And f.btnSalir.Visible)
        f.Close()
        Assert.Equal({"El periodo de evaluación ha terminado, por favor registre el programa"}, Entrar(nombre, "clave1"))
        Assert.Null(Usuario.nombreUsuario)
        Assert.Equal(fecha, MinoDor.My.MySettings.Default.fechaFinal)
    End Sub

End Class
