Imports Xunit
Imports MinoDor

' Jobs 10, 11, 12, 19 and 20: the detail forms opened by frmTipos, frmPresentaciones,
' frmUbicaciones and frmOpciones. Need the SQL Server stand-in and a display.
Public Class CatalogoTests
    Const OK = "Datos guardados correctamente"

    Private Shared ReadOnly Property Fm As Global.MinoDor.My.MyProject.MyForms
        Get
            Return Global.MinoDor.My.MyProject.Forms
        End Get
    End Property

    ' The list forms and frmOpciones are MDI children of frmPrincipal, as in the program.
    Public Sub New()
        Fm.frmPrincipal.Show()
    End Sub

    Private Shared Function Unico(ByVal p As String) As String
        Return p & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    ' Fills a loose grid with a Conexion list function and returns the table it was given.
    Private Shared Function Tabla(ByVal llenar As Action(Of DataGridView)) As DataTable
        Dim g As New DataGridView
        llenar(g)
        Return CType(g.DataSource, DataTable)
    End Function

    ' Shows the form, types the name, presses Guardar and returns the message box texts.
    Private Shared Function Guardar(ByVal f As Form, ByVal txt As TextBox, ByVal btn As Button, ByVal nombre As String) As List(Of String)
        f.Show()
        txt.Text = nombre
        Return Dialogos.Responder(Sub() btn.PerformClick())
    End Function

    <Fact>
    Public Sub TipoNuevoYRenombradoVuelveALaListaRecargada()
        Dim n = Unico("T")
        frmInfoTipo.nuevo = True
        Assert.Equal({OK}, Guardar(Fm.frmInfoTipo, Fm.frmInfoTipo.txtNombre, Fm.frmInfoTipo.btnAceptar, n))
        Dim fila = CType(Fm.frmTipos.dgvArticulos.DataSource, DataTable).Select("Nombre = '" & n & "'").Single()
        frmInfoTipo.nuevo = False : frmInfoTipo.idTipo = fila(0) : frmInfoTipo.nombreTipo = n
        Fm.frmInfoTipo.Show()
        Assert.Equal(n, Fm.frmInfoTipo.txtNombre.Text)
        Assert.Equal({OK}, Guardar(Fm.frmInfoTipo, Fm.frmInfoTipo.txtNombre, Fm.frmInfoTipo.btnAceptar, n & "b"))
        Assert.Equal(n & "b", Tabla(Sub(g) Conexion.FiltrarTipos(g, n)).Rows.Cast(Of DataRow).Single()(1))
        Assert.True(Fm.frmTipos.Visible)
    End Sub

    <Fact>
    Public Sub PresentacionNuevaYRenombradaLlegaAlInforme()
        Dim n = Unico("P")
        frmInfoPresentacion.nuevo = True
        Assert.Equal({OK}, Guardar(Fm.frmInfoPresentacion, Fm.frmInfoPresentacion.txtNombre, Fm.frmInfoPresentacion.btnAceptar, n))
        ' Back in the reloaded list, the user filters and opens the row's details.
        Fm.frmPresentaciones.txtFiltro.Text = n
        Fm.frmPresentaciones.btnDetalles.PerformClick()
        Assert.Equal(n, Fm.frmInfoPresentacion.txtNombre.Text)
        Assert.Equal({OK}, Guardar(Fm.frmInfoPresentacion, Fm.frmInfoPresentacion.txtNombre, Fm.frmInfoPresentacion.btnAceptar, n & "b"))
        ' The list reopened and filled the report's grid, which the report counts.
        Dim informe = CType(Fm.informePresentaciones.dgvProductos.DataSource, DataTable)
        Assert.Single(informe.Select("Nombre = '" & n & "b'"))
        ' Without a printer Mono reports it in a message box; the count is taken on load either way.
        Dialogos.Responder(Sub() Fm.informePresentaciones.Show())
        Assert.Equal(informe.Rows.Count, informePresentaciones.limiteTotal)
        Fm.informePresentaciones.Close()
    End Sub

    <Fact>
    Public Sub UbicacionNuevaYRenombrada()
        Dim n = Unico("U")
        frmInfoUbicaciones.nuevo = True
        Assert.Equal({OK}, Guardar(Fm.frmInfoUbicaciones, Fm.frmInfoUbicaciones.txtNombre, Fm.frmInfoUbicaciones.btnAceptar, n))
        Dim id = Tabla(Sub(g) Conexion.FiltrarUbicaciones(g, n)).Rows(0)(0)
        frmInfoUbicaciones.nuevo = False : frmInfoUbicaciones.idTipo = id : frmInfoUbicaciones.nombreTipo = n
        Assert.Equal({OK}, Guardar(Fm.frmInfoUbicaciones, Fm.frmInfoUbicaciones.txtNombre, Fm.frmInfoUbicaciones.btnAceptar, n & "b"))
        Assert.Equal(n & "b", Tabla(Sub(g) Conexion.FiltrarUbicaciones(g, n)).Rows.Cast(Of DataRow).Single()(1))
    End Sub

    <Fact>
    Public Sub PerfilNuevoTraeSus42PermisosYSeRenombraEnLaRejilla()
        Dim n = Unico("Perfil")
        Fm.frmOpciones.Show()
        Fm.frmOpciones.TabControl1.SelectedIndex = 2
        frmInfoPerfil.nuevo = True
        Assert.Equal({OK}, Guardar(Fm.frmInfoPerfil, Fm.frmInfoPerfil.txtNombre, Fm.frmInfoPerfil.btnAceptar, n))
        Dim fila = CType(Fm.frmOpciones.dgvPerfiles.DataSource, DataTable).Select("nombrePerfil = '" & n & "'").Single()
        Assert.Equal(42, Tabla(Sub(g) Conexion.listarPermisos(g, fila(0))).Rows.Count)
        frmInfoPerfil.nuevo = False : frmInfoPerfil.idTipo = fila(0) : frmInfoPerfil.nombreTipo = n
        Assert.Equal({OK}, Guardar(Fm.frmInfoPerfil, Fm.frmInfoPerfil.txtNombre, Fm.frmInfoPerfil.btnAceptar, n & "b"))
        Assert.Single(CType(Fm.frmOpciones.dgvPerfiles.DataSource, DataTable).Select("idPerfil = " & fila(0) & " And nombrePerfil = '" & n & "b'"))
        Fm.frmOpciones.Close()
    End Sub

    ' insertarUsuario and mofificarUsuario take their arguments in different orders; the password
    ' is keyed by the user name, so a renamed user must still log in with it.
    <Fact>
    Public Sub UsuarioNuevoYEditadoConservaContrasenaPerfilYNombre()
        Dim u = Unico("u"), perfil = Unico("Perfil")
        Assert.True(Conexion.insertarPerfil(perfil))
        Dim idPerfil = Tabla(Sub(g) Conexion.listarPerfiles(g)).Select("nombrePerfil = '" & perfil & "'").Single()(0)
        frmInfoUsuario.nuevo = True
        Dim f = Fm.frmInfoUsuario
        f.Show()
        f.txtNombreCompleto.Text = "Ana Perez" : f.txtContraseña.Text = "clave1"
        Assert.Equal({OK}, Guardar(f, f.txtNombreUsuario, f.btnAceptar, u))
        Dim id = Tabla(Sub(g) Conexion.FiltrarUsuarios(g, u)).Rows(0)(0)
        Assert.Equal("clave1", Conexion.UnEncryptStr(Conexion.recuperarContraseña(u), u))

        frmInfoUsuario.nuevo = False : frmInfoUsuario.idUsuario = id
        f = Fm.frmInfoUsuario
        f.Show()
        Assert.Equal({u, "Ana Perez", "clave1"}, {f.txtNombreUsuario.Text, f.txtNombreCompleto.Text, f.txtContraseña.Text})
        f.txtNombreCompleto.Text = "Ana Gomez" : f.cbPerfil.SelectedValue = idPerfil
        Assert.Equal({OK}, Guardar(f, f.txtNombreUsuario, f.btnAceptar, u & "x"))
        Dim fila = Tabla(Sub(g) Conexion.FiltrarUsuarios(g, u)).Rows.Cast(Of DataRow).Single()
        Assert.Equal({u & "x", "Ana Gomez", perfil}, {fila(1), fila(2), fila(3)})
        Assert.Equal("clave1", Conexion.UnEncryptStr(Conexion.recuperarContraseña(u & "x"), u & "x"))
        Assert.True(Fm.frmOpciones.Visible)
        Fm.frmOpciones.Close()
    End Sub

    ' El doble clic en una fila abre su detalle y la lista se cierra cuando la rejilla ha terminado su evento.
    <Fact>
    Public Sub DobleClicEnLaListaAbreElDetalle()
        Dim n = Unico("T")
        Assert.True(Conexion.insertarTipo(n, "Si"))
        Fm.frmTipos.Show()
        Fm.frmTipos.cargarForm()
        Dim g = Fm.frmTipos.dgvArticulos
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = n).Cells(1)
        g.GetType().GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {EventArgs.Empty})
        Application.DoEvents()
        Assert.True(g.IsDisposed)
        Assert.Equal(n, Fm.frmInfoTipo.txtNombre.Text)
        Fm.frmInfoTipo.Close()
    End Sub

    <Fact>
    Public Sub NombreVacioSeRechazaSinGuardar()
        Dim antes = Tabla(Sub(g) Conexion.listaTipos(g)).Rows.Count
        frmInfoTipo.nuevo = True
        Assert.Equal({"Por favor complete los datos obligatorios"}, Guardar(Fm.frmInfoTipo, Fm.frmInfoTipo.txtNombre, Fm.frmInfoTipo.btnAceptar, ""))
        Assert.Equal(antes, Tabla(Sub(g) Conexion.listaTipos(g)).Rows.Count)
        Assert.True(Fm.frmInfoTipo.Visible)
        Fm.frmInfoTipo.Close()
    End Sub

    ' insertarTipo with "Si" reports the duplicate itself; the form then says it did not save
    ' and stays open.
    <Fact>
    Public Sub TipoRepetidoNoSeGuardaYElFormularioSigueAbierto()
        Dim n = Unico("T")
        Assert.True(Conexion.insertarTipo(n, "Si"))
        frmInfoTipo.nuevo = True
        Dim textos = Guardar(Fm.frmInfoTipo, Fm.frmInfoTipo.txtNombre, Fm.frmInfoTipo.btnAceptar, n)
        Assert.Equal("No se pudo guardar los datos, por favor verifique", textos.Last())
        Assert.Equal(2, textos.Count)
        Assert.True(Fm.frmInfoTipo.Visible)
        Fm.frmInfoTipo.Close()
    End Sub

End Class
