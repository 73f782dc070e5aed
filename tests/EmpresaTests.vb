Imports Xunit
Imports MinoDor
Imports MinoDor.My
Imports System.Drawing

''' <summary>
''' The tests share the default forms in MyProject.Forms and the shared Permisos, Usuario and
''' frmEmpresa fields, so each test sets the permission and id it relies on before showing a form.
''' </summary>
Public Class EmpresaTests

    Private Shared Function Unico(ByVal prefijo As String) As String
        ' A space and eight hex characters of a new GUID make each name unique, so looking a row
        ' up by name finds only this test's row.
        Return prefijo & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ' Una empresa creada por el propio Conexion, como la crearia frmEmpresa; devuelve su id.
    Private Shared Function CrearEmpresa(ByVal nombre As String) As Integer
        ' The insert's result is not checked here; the id is read back using the unique name.
        Conexion.insertarEmpresa("900", nombre, "1", "Calle 1", 5001, 5, "", "", "", "", "", "", "", New PictureBox With {.Image = Resources.sinImagen}, "Empresa")
        Return CInt(Conexion.ObtenerIDColumna("idEmpresa", "nombreEmpresa", "empresa", nombre))
    End Function

    Private Shared Function Logo(ByVal ancho As Integer) As String
        Dim ruta As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        ' A blank PNG whose width is chosen by the caller and whose height is 5. Tests compare the
        ' width to tell this image apart, for example Logo(7) is later read back as width 7.
        Using b As New Bitmap(ancho, 5)
            b.Save(ruta, Imaging.ImageFormat.Png)
        End Using
        Return ruta
    End Function

    <Fact>
    Public Sub PrimeraEmpresaSeCreaDesdeFrmEmpresasYSeElige()
        Using cn As New SqlClient.SqlConnection(Conexion.cadenaConexion)
            cn.Open()
            ' Deletes every company before frmEmpresas opens from Login; the timer below then
            ' waits for frmEmpresa to appear while the list is being shown.
            Call New SqlClient.SqlCommand("delete from empresa", cn).ExecuteNonQuery()
        End Using
        Dim nombre As String = Unico("Primera")
        Permisos.crearEmpresa = -1
        MySettings.Default.fechaFinal = Now.AddDays(10).ToString()
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of frmEmpresa)().ToList()
                                       ' The timer is stopped first, so the name is typed and
                                       ' saved only once even if the form is still open on a later
                                       ' tick.
                                       reloj.Stop()
                                       f.txtNombreEmpresa.Text = nombre
                                       f.btnAceptar.PerformClick()
                                   Next
                               End Sub
        reloj.Start()
        frmEmpresas.procedencia = "Login"
        ' The save happens inside a timer tick while Show is running, so Responder collects its
        ' confirmation message box.
        Dim textos = Dialogos.Responder(Sub() MyProject.Forms.frmEmpresas.Show())
        Assert.Contains("Datos guardados correctamente", textos)
        Dim lista = MyProject.Forms.frmEmpresas
        ' Because the table was emptied, the new company is row 0, and column 1 holds its name.
        Assert.Equal(nombre, lista.dgvEmpresas.Item(1, 0).Value)
        ' Accepting the chosen row sets Usuario.nombreEmpresa and the label on frmPrincipal, which
        ' the next asserts check.
        Dialogos.Responder(Sub() lista.btnAceptar.PerformClick())
        Assert.Equal(nombre, Usuario.nombreEmpresa)
        Assert.Equal(nombre, MyProject.Forms.frmPrincipal.lblEmpresa.Text)
        ' Hiding leaves the default frmPrincipal instance alive; other tests show it again.
        MyProject.Forms.frmPrincipal.Hide()
    End Sub

    <Fact>
    Public Sub EmpresaEditadaGuardaDepartamentoCiudadYLogo()
        Dim id As Integer = CrearEmpresa(Unico("Editar"))
        ' A non-zero idEmpresa opens the form in edit mode, which depends on modificarEmpresa
        ' rather than crearEmpresa.
        Permisos.modificarEmpresa = -1
        frmEmpresa.idEmpresa = id
        Dim f = MyProject.Forms.frmEmpresa
        f.Show()
        f.cbDepartamento.SelectedValue = 68
        f.cbCiudad.SelectedValue = 68001
        f.pbLogo.Image = Image.FromFile(Logo(7))
        Dim textos = Dialogos.Responder(Sub() f.btnAceptar.PerformClick())
        Assert.Contains("Datos guardados correctamente", textos)
        ' ObtenerInfoEmpresa puts its results in Conexion's shared departamento and ciudad fields
        ' instead of returning them, so it must run before they are read.
        Conexion.ObtenerInfoEmpresa(id)
        Assert.Equal("Santander", Conexion.departamento)
        Assert.Equal("Bucaramanga", Conexion.ciudad)
        ' The stored logo bytes are decoded again; a width of 7 shows that the edited image
        ' replaced the original picture.
        Assert.Equal(7, Image.FromStream(New IO.MemoryStream(Conexion.ExtraerImagenEmpresa(id))).Width)
    End Sub

    <Fact>
    Public Sub FondoPersonalizadoSeCopiaSeGuardaYSeAplica()
        Dim f = MyProject.Forms.Fondo
        f.Show()
        ' The path is set on the form's own dialog before Aceptar. The save is expected to copy
        ' the file, store that copy's path in rutaFondo and apply the image to frmPrincipal, which
        ' is checked through its width of 9.
        f.OpenFileDialog1.FileName = Logo(9)
        f.rbPersonalizado.Checked = True
        Dim textos = Dialogos.Responder(Sub() f.btnAceptar.PerformClick())
        Assert.Contains("Datos guardados correctamente", textos)
        Assert.Equal("Personalizado", MySettings.Default.fondo)
        Assert.True(IO.File.Exists(MySettings.Default.rutaFondo))
        Assert.Equal(9, MyProject.Forms.frmPrincipal.BackgroundImage.Width)
    End Sub

    ' Crear y modificar son permisos distintos: editar con solo crearEmpresa no deja guardar.
    <Fact>
    Public Sub EditarSinPermisoDeModificarNoMuestraGuardar()
        frmEmpresa.idEmpresa = CrearEmpresa(Unico("Sin permiso"))
        Permisos.crearEmpresa = -1
        ' Same setup as creating a company, but editing without modificarEmpresa must hide both
        ' the save button and its label.
        Permisos.modificarEmpresa = 0
        Dim f = MyProject.Forms.frmEmpresa
        f.Show()
        Assert.False(f.btnAceptar.Visible)
        Assert.False(f.lblAceptar.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub EmpresaSinNombreNoSeGuarda()
        Permisos.crearEmpresa = -1
        frmEmpresa.idEmpresa = 0
        Dim f = MyProject.Forms.frmEmpresa
        f.Show()
        ' The verificarEmpresa value is compared before and after the click, showing that the
        ' rejected save wrote nothing.
        Dim antes = Conexion.verificarEmpresa()
        Dim textos = Dialogos.Responder(Sub() f.btnAceptar.PerformClick())
        Assert.Equal({"Por favor complete los datos obligatorios"}, textos)
        Assert.Equal(antes, Conexion.verificarEmpresa())
        f.Close()
    End Sub

    ' Desde "Cambiar de Empresa", Cancelar vuelve a la ventana principal en vez de terminar.
    <Fact>
    Public Sub CancelarDesdePrincipalVuelveALaVentanaPrincipal()
        CrearEmpresa(Unico("Cancelar"))
        frmEmpresas.procedencia = "Principal"
        Dim lista = MyProject.Forms.frmEmpresas
        lista.Show()
        Dialogos.Responder(Sub() lista.btnCancelar.PerformClick())
        ' Cancel coming from Principal disposes the list and leaves frmPrincipal visible.
        Assert.True(lista.IsDisposed)
        Assert.True(MyProject.Forms.frmPrincipal.Visible)
        MyProject.Forms.frmPrincipal.Hide()
    End Sub

End Class
