' Creates a new user. On load, the profile combo is filled through Conexion and its first entry is
' selected. The user can optionally pick a picture. The create button checks the required fields,
' encrypts the password with the user name as the second argument, and saves everything through
' Conexion.insertarUsuario. Only a successful insert enables the next button, which opens frmLogin
' and closes this form.
Imports MySql.Data.MySqlClient
Public Class frmNuevoUsuario

#Region "Variables"
    Private Sub frmNuevoUsuario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Conexion.listaPerfiles(cbPerfil)
        ' Expects listaPerfiles to have added at least one profile, because index 0 is out of
        ' range on an empty list.
        cbPerfil.SelectedIndex = 0
        txtUsuarioP.Focus()
        txtUsuarioP.Select()
    End Sub

#End Region

#Region "Procedimientos"
    Public Sub cargarImagen()
        Try
            If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim anterior As System.Drawing.Image = pbImagenUsuario.Image
                ' Reading the bytes into memory means the chosen file is not kept locked by the
                ' image.
                pbImagenUsuario.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog2.FileName)))
                ' The old image is disposed only after the new one is assigned, so the picture box
                ' never shows a disposed image.
                If anterior IsNot Nothing Then anterior.Dispose()
            End If
        Catch ex As Exception
            ' The earlier picture stays in place when loading fails.
            MsgBox("Archivo incorrecto", MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

#End Region

#Region "Botones"
    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        End
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Phone and email are optional.
        If txtUsuarioP.Text = "" Or txtContraseñaP.Text = "" Or txtNombreCompleto.Text = "" Then
            MsgBox("Por favor complete los datos obligatorios", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Label30.Visible = True
        Label30.Text = "Creando usuario..."
        ' Repaints the label now because the insert runs on the UI thread and blocks painting.
        Label30.Refresh()

        Dim passencriptado As String
        passencriptado = Conexion.EncryptStr(txtContraseñaP.Text, txtUsuarioP.Text)

        If Conexion.insertarUsuario(txtUsuarioP.Text, cbPerfil.SelectedValue, txtNombreCompleto.Text _
        , passencriptado, txtTelefonoP.Text, txtEmailP.Text, pbImagenUsuario, Me.Text) Then
            Label30.Text = "Usuario creado, pulse siguiente para continuar"
            Label30.Refresh()
            ' Disabling this button stops a second insert of the same user.
            Button9.Enabled = False
            Button11.Enabled = True
            Button11.Focus()
        Else
            MsgBox("No se pudo guardar los datos, por favor verfifique", MsgBoxStyle.Exclamation, Me.Text)
        End If

    End Sub

    Private Sub txtTelefonoP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTelefonoP.KeyPress
        ' Chr(8) is backspace, which is allowed so that digits can still be deleted.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        cargarImagen()
    End Sub

    Private Sub pbImagenUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbImagenUsuario.Click
        cargarImagen()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        frmLogin.Show()
        Me.Close()
    End Sub

#End Region

End Class
