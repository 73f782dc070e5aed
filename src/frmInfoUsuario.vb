Imports System.IO
Public Class frmInfoUsuario
    ''' <summary>
    ''' Set these before showing the form. nuevo chooses insert or update, and idUsuario names the
    ''' user to load and update.
    ''' </summary>
    Public Shared nuevo As Boolean
    Public Shared idUsuario As Integer
    ' Image.FromStream needs its stream open for as long as the image is shown.
    Private imagen As MemoryStream

    Public Sub cargarImagen()
        Try
            If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim anterior As System.Drawing.Image = pbImagenUsuario.Image
                pbImagenUsuario.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog2.FileName)))
                If anterior IsNot Nothing Then anterior.Dispose()
            End If
        Catch ex As Exception
            MsgBox("Archivo incorrecto", MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub frmInfoUsuario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The profiles are listed first, because CargarInfoUsuario selects the user's one.
        Conexion.listaPerfiles(cbPerfil)
        If nuevo = False Then
            Try
                ' ExtraerImagen has no Try of its own; without a photo the default image stays.
                imagen = New MemoryStream(Conexion.ExtraerImagen(idUsuario))
                pbImagenUsuario.Image = Image.FromStream(imagen)
            Catch ex As Exception
            End Try
            Conexion.CargarInfoUsuario(idUsuario, txtNombreUsuario, txtNombreCompleto, cbPerfil, txtTelefono, txtCorreo, txtContraseña)
        End If
        txtNombreUsuario.Select()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        frmOpciones.MdiParent = frmPrincipal
        frmOpciones.Show()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        If txtNombreUsuario.Text = "" Or txtContraseña.Text = "" Or txtNombreCompleto.Text = "" Then
            MsgBox("Por favor complete los datos obligatorios", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The key is the user name typed here, the one the login decrypts with.
        Dim passencriptado As String = Conexion.EncryptStr(txtContraseña.Text, txtNombreUsuario.Text)
        Dim correct As Boolean
        If nuevo = True Then
            correct = Conexion.insertarUsuario(txtNombreUsuario.Text, cbPerfil.SelectedValue, txtNombreCompleto.Text, passencriptado, txtTelefono.Text, txtCorreo.Text, pbImagenUsuario, Me.Text)
            If correct Then Conexion.insertarhistorial("Inserto un nuevo usuario (" & txtNombreUsuario.Text & ")")
        Else
            ' mofificarUsuario takes Text first and the full name before the profile.
            correct = Conexion.mofificarUsuario(Me.Text, idUsuario, txtNombreUsuario.Text, txtNombreCompleto.Text, cbPerfil.SelectedValue, txtTelefono.Text, txtCorreo.Text, passencriptado, pbImagenUsuario)
            If correct Then Conexion.insertarhistorial("modifico al usuario (" & txtNombreUsuario.Text & ")")
        End If
        If correct = True Then
            MsgBox("Datos guardados correctamente", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
            Button2_Click(sender, e)
        Else
            MsgBox("No se pudo guardar los datos, por favor verifique", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
        End If
    End Sub

    Private Sub txtTelefono_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTelefono.KeyPress
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click, pbImagenUsuario.Click
        cargarImagen()
    End Sub
End Class
