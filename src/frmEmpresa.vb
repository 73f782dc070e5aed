''' <summary>
''' Company details. Set idEmpresa before showing the form; 0 creates a new company (frmEmpresas
''' does this for the first one).
''' </summary>
Public Class frmEmpresa
    ''' <summary>
    ''' Shared, so it keeps its value between instances; cargarform and btnAceptar both read it to
    ''' choose between creating and updating.
    ''' </summary>
    Public Shared idEmpresa As Integer
    ' Image.FromStream needs its stream open while the logo is shown.
    Private imagen As IO.MemoryStream

    ''' <summary>
    ''' The file is read into bytes first so it is not held open; the old logo is disposed only
    ''' after the new one is in place, and an unreadable file leaves the old logo and shows a
    ''' message.
    ''' </summary>
    Public Sub cargarImagen()
        Try
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim anterior As System.Drawing.Image = pbLogo.Image
                pbLogo.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
                If anterior IsNot Nothing Then anterior.Dispose()
            End If
        Catch ex As Exception
            MsgBox("Archivo incorrecto", MsgBoxStyle.Exclamation, Text)
        End Try
    End Sub

    Public Sub cargarform()
        Conexion.listaDepartamentos(cbDepartamento)
        Conexion.listaCiudad(cbCiudad, cbDepartamento.SelectedValue)
        ' For a new company the create permission decides; for an existing one the modify
        ' permission replaces it.
        Dim permitido As Boolean = Permisos.crearEmpresa = True
        If idEmpresa <> 0 Then
            permitido = Permisos.modificarEmpresa = True
            Dim ciudad As String = ""
            ' Selecting the department loads its cities, so the city (an id as text) comes after.
            Conexion.CargarInfoEmpresa(idEmpresa, txtNitRut, txtNombreEmpresa, txtDireccion, txtTelefono, txtOtroTelefono, txtFax, txtCelular, ciudad, cbDepartamento, txtPaginaWeb, txtEmail, txtSlogan)
            ' CInt turns the city id text back into a number before it is selected.
            cbCiudad.SelectedValue = CInt(ciudad)
            Try
                ' The stream is kept in imagen; with no stored logo or a failed read, the catch
                ' leaves the picture box as it was.
                imagen = New IO.MemoryStream(Conexion.ExtraerImagenEmpresa(idEmpresa))
                pbLogo.Image = Image.FromStream(imagen)
            Catch ex As Exception
            End Try
        End If
        ' Without permission the form still shows the data but offers no Accept.
        btnAceptar.Visible = permitido
        lblAceptar.Visible = permitido
    End Sub

    Private Sub frmEmpresa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarform()
    End Sub

    Private Sub cbDepartamento_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDepartamento.SelectedIndexChanged
        ' While listaDepartamentos binds the list, SelectedValue is still a DataRowView.
        Try
            ' Reloads the cities on each department change, including the one made by
            ' CargarInfoEmpresa.
            Conexion.listaCiudad(cbCiudad, cbDepartamento.SelectedValue)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The button and a click on the logo both open the picker.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, pbLogo.Click
        cargarImagen()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Only the company name is required; every other field may go in empty.
        If txtNombreEmpresa.Text = "" Then
            MsgBox("Por favor complete los datos obligatorios", MsgBoxStyle.Exclamation, Text)
            Exit Sub
        End If
        Dim correcto As Boolean
        ' Both Conexion functions take telefono before direccion.
        If idEmpresa = 0 Then
            ' The picture box itself and the form title are handed over rather than image bytes.
            correcto = Conexion.insertarEmpresa(txtNitRut.Text, txtNombreEmpresa.Text, txtTelefono.Text, txtDireccion.Text, cbCiudad.SelectedValue, cbDepartamento.SelectedValue, "", txtOtroTelefono.Text, txtFax.Text, txtCelular.Text, txtPaginaWeb.Text, txtEmail.Text, txtSlogan.Text, pbLogo, Text)
            If correcto Then Conexion.insertarhistorial("Inserto la empresa (" & txtNombreEmpresa.Text & ")")
        Else
            correcto = Conexion.mofificarEmpresa(txtNitRut.Text, txtNombreEmpresa.Text, txtTelefono.Text, txtDireccion.Text, cbCiudad.SelectedValue, cbDepartamento.SelectedValue, "", txtOtroTelefono.Text, txtFax.Text, txtCelular.Text, txtPaginaWeb.Text, txtEmail.Text, txtSlogan.Text, pbLogo, Text, idEmpresa)
            If correcto Then Conexion.insertarhistorial("Modifico la empresa (" & txtNombreEmpresa.Text & ")")
            ' The status bar shows the name of the company in use.
            If correcto And idEmpresa = Usuario.idEmpresa Then
                Usuario.nombreEmpresa = txtNombreEmpresa.Text
                frmPrincipal.lblEmpresa.Text = Usuario.nombreEmpresa
            End If
        End If
        ' On failure the form stays open so the entries can be corrected.
        If correcto Then
            MsgBox("Datos guardados correctamente", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
            Me.Close()
        Else
            MsgBox("No se pudo guardar los datos, por favor verifique", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
        End If
    End Sub
End Class
