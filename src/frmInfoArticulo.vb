' Creates or edits one product, chosen by the shared idProducto and nuevo flag that are set before
' the form opens. On load the combos are filled, and in edit mode the stored data and image are
' loaded. Accepting copies the control values into private fields, and a BackgroundWorker then
' inserts or modifies the product through Conexion. The completion handler reads the correct flag
' set by the worker and either returns to the article list or keeps the form open.
Imports MySql.Data.MySqlClient
Imports System.IO
Public Class frmInfoArticulo
    ''' <summary>
    ''' Shared, so the caller sets these on the class before showing the form, and every instance
    ''' sees the same values.
    ''' </summary>
    Public Shared idProducto As Integer
    Public Shared nuevo As Boolean
    Public Shared imagen As MemoryStream

    ''' <summary>
    ''' Wraps the stored image bytes of idProducto in a stream and puts it in the shared imagen
    ''' field.
    ''' </summary>
    Public Sub ObtenerImagen()
        Try
            ' On any failure, imagen is left empty.
            Dim ms As New IO.MemoryStream(Conexion.ExtraerImagenProducto(frmInfoArticulo.idProducto))
            frmInfoArticulo.imagen = ms
        Catch ex As Exception
            frmInfoArticulo.imagen = Nothing
        End Try
    End Sub
    Public Sub cargarImagen()
        Try
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                'Cargamos la imagen

                Dim anterior As System.Drawing.Image = pbImagenArticulo.Image
                ' Reading the bytes into memory, instead of opening the image from the file, keeps
                ' the chosen file from staying locked while the image is shown.
                pbImagenArticulo.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
                ' The old image is disposed only after the new one is assigned, so the picture box
                ' never holds a disposed image. If loading fails, the old image stays.
                If anterior IsNot Nothing Then anterior.Dispose()

            End If
        Catch ex As Exception
            MsgBox("Archivo incorrecto", MsgBoxStyle.Exclamation, Text) 'por si se le olvida el archivo es la notificacion saltara
        End Try
    End Sub

    Public Sub cargarform()

        Conexion.listarTipos(cbTipo)
        Conexion.listarPresentaciones(cbPresentacion)
        Conexion.listarUbicaciones(cbUbicacion)

        ' New products start with empty fields; only edit mode loads stored data.
        If frmInfoArticulo.nuevo = True Then 'en caso de que el producto sea nuevo se pasa a la siguiente instruccion
        Else
            Try
                Conexion.CargarInfoProducto(frmInfoArticulo.idProducto, txtCodBarras, txtNombre, cbTipo, txtCantidad, txtDescripcion, cbPresentacion, cbUbicacion)
                ObtenerImagen()
                ' With no stored image, imagen is Nothing and FromStream throws; the empty Catch
                ' leaves the picture box unchanged.
                pbImagenArticulo.Image = Image.FromStream(frmInfoArticulo.imagen)
            Catch ex As Exception

            End Try
            ' Sits outside the Try, so quantity is locked in edit mode even if loading failed;
            ' quantity can only be entered on creation.
            txtCantidad.Enabled = False
        End If
        If frmInfoArticulo.nuevo = True Then
            Exit Sub
        End If

    End Sub

    Private Sub frmInfoArticulo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call cargarform() 'al entrar se carga esta instruccion
    End Sub

    ''' <summary>
    ''' Returns to the article list inside frmPrincipal.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        frmArticulos.MdiParent = frmPrincipal
        frmArticulos.Show()
    End Sub

    Private Sub pbImagenArticulo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbImagenArticulo.Click
        cargarImagen()
        
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        cargarImagen()

    End Sub
    ''' <summary>
    ''' Set by DoWork and read in RunWorkerCompleted, which runs only after DoWork has finished.
    ''' </summary>
    Private correct As Boolean
    Private idUbicacion, idPresentacion, idTipo As Integer
    Private codBarras, nombre, cantidad, descripcion, titulo As String

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            ' Combo ids and texts are copied into fields before the worker starts, and DoWork uses
            ' these copies. A SelectedValue of Nothing becomes 0.
            idUbicacion = cbUbicacion.SelectedValue
            idTipo = cbTipo.SelectedValue
            idPresentacion = cbPresentacion.SelectedValue
            codBarras = txtCodBarras.Text
            nombre = txtNombre.Text
            cantidad = txtCantidad.Text
            descripcion = txtDescripcion.Text
            titulo = Text
            pbCargando.Visible = True
            lblGuardando.Visible = True
            ' If a save is already running, RunWorkerAsync throws, and the empty Catch ignores the
            ' extra click.
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs off the UI thread, so it uses the copied fields instead of the controls' text. A
    ''' history entry is written only when the save succeeds.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        correct = False
        If nuevo = True Then
            If Conexion.insertarProducto(codBarras, nombre, idTipo, cantidad, descripcion, idPresentacion, pbImagenArticulo, titulo, idUbicacion, Usuario.idEmpresa) Then
                correct = True
                Conexion.insertarhistorial("Inserto un nuevo producto (" & nombre & ")") 'se inserta el resgistro en la BD
            Else
                correct = False
            End If
        Else
            If Conexion.modificarProducto(idProducto, codBarras, nombre, idTipo, cantidad, descripcion, idPresentacion, pbImagenArticulo, titulo, idUbicacion) Then
                correct = True
                Conexion.insertarhistorial("modifico el producto (" & nombre & ")") 'se inserta el resgistro en la BD
            Else
                correct = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both branches hide the saving indicator. On failure the form stays open so the data can be
    ''' corrected.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If correct = True Then
            pbCargando.Visible = False
            lblGuardando.Visible = False
            MsgBox("Datos guardados correctamente", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
            Me.Close()
            frmArticulos.MdiParent = frmPrincipal
            frmArticulos.Show()
            frmPrincipal.estadisticas()
        Else
            pbCargando.Visible = False
            lblGuardando.Visible = False
            MsgBox("No se pudo guardar los datos, por favor verifique", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
        End If
    End Sub

    ''' <summary>
    ''' Only digits and Backspace can be typed; any other key is dropped.
    ''' </summary>
    Private Sub cbTipo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbTipo.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtCantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCantidad.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
End Class
