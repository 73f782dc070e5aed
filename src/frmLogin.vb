''' <summary>
''' Signs a user in. After checking that both boxes are filled and, on a copy still marked as
''' Evaluacion, that evaluation days remain, it fetches the stored password for the typed user name,
''' decrypts it with that name as key and compares it with what was typed. On a match it loads the
''' user's data and reads the profile's 42 permission flags into the shared Permisos fields, one
''' call per form id from 1 to 42. It then hides itself and opens frmEmpresas. Each failed check
''' shows a message and returns with the form still open.
''' </summary>
Public Class frmLogin

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtUsuario.Focus()
        ' Focus has no effect while the form is not yet visible, as in Load; Select makes the box
        ' the active control, so it holds the caret once the form appears.
        txtUsuario.Select()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, not just this window.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        End
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Both boxes are required, and this test comes before the evaluation check and any
        ' database call.
        If txtUsuario.Text = "" Or txtContraseña.Text = "" Then
            MsgBox("Por favor complete los datos obligatorios", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The evaluation period is checked again here, so no session starts once it has ended.
        If My.Settings.Serial = "Evaluacion" AndAlso SplashScreen1.diasEvaluacion() <= 0 Then
            MsgBox("El periodo de evaluación ha terminado, por favor registre el programa", MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If

        Dim guardada As String
        Try
            ' Any exception from the lookup is shown as a critical message and ends the attempt
            ' before the shared user or permission state is touched.
            guardada = Conexion.recuperarContraseña(txtUsuario.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        ' The password was encrypted with the user name. An unknown user gives Nothing, which
        ' decrypts to "" and so never matches the non-empty password typed.
        If Conexion.UnEncryptStr(guardada, txtUsuario.Text) <> txtContraseña.Text Then
            MsgBox("Usuario o contraseña incorrectos", MsgBoxStyle.Exclamation, Me.Text)
            ' Only the password is cleared, so the user name stays for a retry.
            txtContraseña.Text = ""
            Exit Sub
        End If

        ' Runs first, because every permission load below reads Usuario.idPerfil only after this
        ' call has returned.
        Conexion.CargarDatosUsuario(txtUsuario.Text)
        ' idFormulario k is the k-th flag of Permisos; editarServidor has no form and keeps its value.
        Conexion.cargarPermisos(Usuario.idPerfil, 1, Permisos.crearEmpresa)
        Conexion.cargarPermisos(Usuario.idPerfil, 2, Permisos.modificarEmpresa)
        Conexion.cargarPermisos(Usuario.idPerfil, 3, Permisos.eliminarEmpresa)
        Conexion.cargarPermisos(Usuario.idPerfil, 4, Permisos.crearArticulo)
        Conexion.cargarPermisos(Usuario.idPerfil, 5, Permisos.editarArticulo)
        Conexion.cargarPermisos(Usuario.idPerfil, 6, Permisos.eliminarArticulo)
        Conexion.cargarPermisos(Usuario.idPerfil, 7, Permisos.imprimirArticulos)
        Conexion.cargarPermisos(Usuario.idPerfil, 8, Permisos.crearSalida)
        Conexion.cargarPermisos(Usuario.idPerfil, 9, Permisos.imprimirSalidas)
        Conexion.cargarPermisos(Usuario.idPerfil, 10, Permisos.crearEntrada)
        Conexion.cargarPermisos(Usuario.idPerfil, 11, Permisos.imprimirEntradas)
        Conexion.cargarPermisos(Usuario.idPerfil, 12, Permisos.crearTipo)
        Conexion.cargarPermisos(Usuario.idPerfil, 13, Permisos.editarTipo)
        Conexion.cargarPermisos(Usuario.idPerfil, 14, Permisos.eliminarTipo)
        Conexion.cargarPermisos(Usuario.idPerfil, 15, Permisos.imprimirTipos)
        Conexion.cargarPermisos(Usuario.idPerfil, 16, Permisos.crearPresentacion)
        Conexion.cargarPermisos(Usuario.idPerfil, 17, Permisos.editarPresentacion)
        Conexion.cargarPermisos(Usuario.idPerfil, 18, Permisos.eliminarPresentacion)
        Conexion.cargarPermisos(Usuario.idPerfil, 19, Permisos.imprimirPresentaciones)
        Conexion.cargarPermisos(Usuario.idPerfil, 20, Permisos.crearUbicacion)
        Conexion.cargarPermisos(Usuario.idPerfil, 21, Permisos.editarUbicacion)
        Conexion.cargarPermisos(Usuario.idPerfil, 22, Permisos.eliminarUbicacion)
        Conexion.cargarPermisos(Usuario.idPerfil, 23, Permisos.imprimirUbicaciones)
        Conexion.cargarPermisos(Usuario.idPerfil, 24, Permisos.listadoExistencias)
        Conexion.cargarPermisos(Usuario.idPerfil, 25, Permisos.articulosTipo)
        Conexion.cargarPermisos(Usuario.idPerfil, 26, Permisos.articulosPresentcaion)
        Conexion.cargarPermisos(Usuario.idPerfil, 27, Permisos.articulosUbicacion)
        Conexion.cargarPermisos(Usuario.idPerfil, 28, Permisos.salidasPeriodo)
        Conexion.cargarPermisos(Usuario.idPerfil, 29, Permisos.salidasArticulo)
        Conexion.cargarPermisos(Usuario.idPerfil, 30, Permisos.entradasPeriodo)
        Conexion.cargarPermisos(Usuario.idPerfil, 31, Permisos.entradasArticulo)
        Conexion.cargarPermisos(Usuario.idPerfil, 32, Permisos.exportarExcel)
        Conexion.cargarPermisos(Usuario.idPerfil, 33, Permisos.importarExcel)
        Conexion.cargarPermisos(Usuario.idPerfil, 34, Permisos.exportarBackup)
        Conexion.cargarPermisos(Usuario.idPerfil, 35, Permisos.importarBackup)
        Conexion.cargarPermisos(Usuario.idPerfil, 36, Permisos.crearUsuario)
        Conexion.cargarPermisos(Usuario.idPerfil, 37, Permisos.editarUsuario)
        Conexion.cargarPermisos(Usuario.idPerfil, 38, Permisos.eliminarUsuario)
        Conexion.cargarPermisos(Usuario.idPerfil, 39, Permisos.crearPerfil)
        Conexion.cargarPermisos(Usuario.idPerfil, 40, Permisos.editarPerfil)
        Conexion.cargarPermisos(Usuario.idPerfil, 41, Permisos.eliminarPerfil)
        Conexion.cargarPermisos(Usuario.idPerfil, 42, Permisos.editarPermisos)
        ' Hide keeps this form alive, so the password is cleared here to keep it out of the box if
        ' the form is shown again.
        txtContraseña.Text = ""
        Me.Hide()
        ' procedencia is assigned before Show, so it already holds "Login" when frmEmpresas loads.
        frmEmpresas.procedencia = "Login"
        frmEmpresas.Show()
    End Sub

End Class
