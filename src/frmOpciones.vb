Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.Win32


Public Class frmOpciones


    Private ok As Boolean = False


    ''' <summary>
    ''' Fills the user grid and decides whether the delete button shows. Besides Load, it runs again
    ''' after a user or profile is deleted and after a company is deleted, so it must work on a grid
    ''' that is already filled.
    ''' </summary>
    Public Sub cargarForm()

        Conexion.listaUsuarios(dgvUsuarios)
        txtFiltro.Select()
        txtFiltro.Focus()
        ' Column 0 holds the user id, which the details and delete handlers read, so it is hidden
        ' rather than removed. Column 1 holds the user name.
        dgvUsuarios.Columns(0).Visible = False
        Dim vacio As Boolean = False
        ' The net effect of this test and the loop is vacio = (row count > 1). For example, with
        ' exactly 1 row vacio stays False and delete is hidden; with 3 rows the loop sets it True.
        If dgvUsuarios.Rows.Count <= 1 Then
            vacio = False
        Else
            For I = 0 To dgvUsuarios.Rows.Count - 1
                vacio = True
            Next
        End If
        If vacio = True Then
            ' Even with rows present, the delete button still needs the eliminarUsuario
            ' permission.
            If Permisos.eliminarUsuario = True Then
                btnEliminar.Visible = True
                lblEliminar.Visible = True
            Else
                btnEliminar.Visible = False
                lblEliminar.Visible = False
            End If
        Else
            btnEliminar.Visible = False
            lblEliminar.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Adds one server entry per installed SQL Server instance. "MSSQLSERVER" is the default
    ''' instance, which is reached by the machine name alone; a named instance becomes
    ''' machine\instance, for example "PC01\SQLEXPRESS".
    ''' </summary>
    Public Sub cargarInstancias()

        Dim instancias As String() = instanciasInstaladas()
        For Each instancia As String In instancias
            If instancia = "MSSQLSERVER" Then
                cbServidor.Items.Add(My.Computer.Name)
            Else
                cbServidor.Items.Add(My.Computer.Name & "\" & instancia)
            End If
        Next instancia

    End Sub

    ''' <summary>
    ''' Reads the InstalledInstances multi-string value under the SQL Server key in HKLM, read-only.
    ''' If the key is absent, OpenSubKey returns Nothing and the GetValue call throws. The only
    ''' caller, Load, catches that exception.
    ''' </summary>
    Private Function instanciasInstaladas() As String()
        Dim registro As RegistryKey
        Dim instancias As String()

        registro = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Microsoft SQL Server", False)
        instancias = registro.GetValue("InstalledInstances")
        registro.Close()

        Return instancias
    End Function

    Private Sub frmOpciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Always opens on the users tab. Tab indices are 0 users, 1 server, 2 permissions and 3
        ' companies.
        TabControl1.SelectedIndex = 0
        ' Each block below maps one Permisos flag to the visibility or enabled state of its button
        ' and label. The server button is disabled rather than hidden, and so is the
        ' save-permissions button.
        If Permisos.editarServidor = True Then
            btnServidor.Enabled = True
        Else
            btnServidor.Enabled = False
        End If

        If Permisos.modificarEmpresa = True Then
            btnDetallesEmpresa.Visible = True
            lblDetallesEmpresa.Visible = True
        Else
            btnDetallesEmpresa.Visible = False
            lblDetallesEmpresa.Visible = False
        End If

        If Permisos.eliminarEmpresa = True Then
            btnEliminarEmpresa.Visible = True
            lblEliminarEmpresa.Visible = True
        Else
            btnEliminarEmpresa.Visible = False
            lblEliminarEmpresa.Visible = False
        End If

        If Permisos.crearPerfil = True Then
            btnNuevoPermiso.Visible = True
        Else
            btnNuevoPermiso.Visible = False
        End If
        If Permisos.editarPerfil = True Then
            btnEditarpermiso.Visible = True
        Else
            btnEditarpermiso.Visible = False
        End If

        If Permisos.eliminarPerfil = True Then
            btnEliminarPermiso.Visible = True
        Else
            btnEliminarPermiso.Visible = False
        End If

        If Permisos.editarPermisos = True Then
            btnGuardarPermiso.Enabled = True
        Else
            btnGuardarPermiso.Enabled = False
        End If


        If Permisos.crearUsuario = True Then
            btnNuevo.Visible = True
            lblNuevo.Visible = True
        Else
            btnNuevo.Visible = False
            lblNuevo.Visible = False
        End If

        If Permisos.editarUsuario = True Then
            btnDetalles.Visible = True
            lblDetalles.Visible = True
        Else
            btnDetalles.Visible = False
            lblDetalles.Visible = False
        End If

        If Permisos.eliminarUsuario = True Then
            btnEliminar.Visible = True
            lblEliminar.Visible = True
        Else
            btnEliminar.Visible = False
            lblEliminar.Visible = False
        End If


        ' A missing registry key or any other failure is swallowed, leaving the server list empty.
        ' The saved server name is still shown in the text part of the combo below.
        Try
            cargarInstancias()
        Catch ex As System.Exception


        End Try

        cbServidor.Text = My.Settings.Servidor
        txtBaseDeDatos.Text = My.Settings.BaseDatos
        ' Integridad is stored as the text "True" or "False". Any other value leaves the
        ' authentication combo unselected. Setting SelectedIndex fires
        ' cbAutenticacion_SelectedIndexChanged, which enables or disables the user and password
        ' boxes.
        If My.Settings.Integridad = "True" Then
            cbAutenticacion.SelectedIndex = 0
        ElseIf My.Settings.Integridad = "False" Then
            cbAutenticacion.SelectedIndex = 1
        End If
        txtNombreUsuario.Text = My.Settings.User
        txtContraseña.Text = My.Settings.Password



        ' cargarForm runs after the permission blocks, so its delete-button decision overrides the
        ' one made above when the grid has one row or fewer.
        cargarForm()
        Conexion.listarPerfiles(dgvPerfiles)



        ' As in the user grid, column 0 of the profile grid is the hidden id that the profile
        ' handlers read.
        dgvPerfiles.Columns(0).Visible = False

        Conexion.listarEmpresas(dgvEmpresas)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        ' The fields are set on the default instance of frmInfoUsuario before it is shown, so its
        ' own load code can read them. This form closes first.
        frmInfoUsuario.nuevo = True
        frmInfoUsuario.MdiParent = frmPrincipal
        Me.Close()
        frmInfoUsuario.Show()
    End Sub

    Private Sub btnDetalles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetalles.Click
        ' The id comes from hidden column 0 of the current row. The handler assumes a current row
        ' exists.
        frmInfoUsuario.idUsuario = dgvUsuarios.Item(0, dgvUsuarios.CurrentRow.Index).Value
        frmInfoUsuario.nuevo = False
        frmInfoUsuario.MdiParent = frmPrincipal
        Me.Close()
        frmInfoUsuario.Show()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' Compares the selected row's user name, column 1, with the signed-in user, so the account
        ' in use cannot delete itself.
        If Usuario.nombreUsuario = dgvUsuarios.Item(1, dgvUsuarios.CurrentRow.Index).Value Then
            MsgBox("El usuario no se puede eliminar por que esta en uso", MsgBoxStyle.Exclamation, Me.Text)
        Else
            If MsgBox("Realmente desea eliminar el usuario?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
                If Conexion.eliminarUsuario(dgvUsuarios.Item(0, dgvUsuarios.CurrentRow.Index).Value) Then
                    MsgBox("Usuario eliminado correctamente", MsgBoxStyle.Information, Me.Text)
                    ' The history text reads column 1 before cargarForm reloads the grid. At this
                    ' point the current row is still the deleted user's row.
                    Conexion.insertarhistorial("Elimino al usuario " & "(" & dgvUsuarios.Item(1, dgvUsuarios.CurrentRow.Index).Value & ")")
                    cargarForm()
                Else
                    MsgBox("No se pudo eliminar el usuario", MsgBoxStyle.Exclamation, Me.Text)
                End If

            End If
        End If
    End Sub

    Private Sub txtFiltro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        ' The filter replaces the grid's rows. This check hides both details and delete when no
        ' row matches, and otherwise restores them according to permissions.
        Conexion.FiltrarUsuarios(dgvUsuarios, txtFiltro.Text)
        If dgvUsuarios.Rows.Count = 0 Then
            btnEliminar.Visible = False
            lblEliminar.Visible = False
            lblDetalles.Visible = False
            btnDetalles.Visible = False
        Else
            If Permisos.editarUsuario = True Then
                btnDetalles.Visible = True
                lblDetalles.Visible = True
            Else
                btnDetalles.Visible = False
                lblDetalles.Visible = False
            End If

            If Permisos.eliminarUsuario = True Then
                btnEliminar.Visible = True
                lblEliminar.Visible = True
            Else
                btnEliminar.Visible = False
                lblEliminar.Visible = False
            End If
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptarServidor.Click
        ' Persists the connection settings with My.Settings.Save. Nothing here tests the
        ' connection first.
        My.Settings.Servidor = cbServidor.Text
        My.Settings.BaseDatos = txtBaseDeDatos.Text

        ' Index 0 of the authentication combo means integrated authentication, stored as "True".
        ' Every other index stores "False".
        If cbAutenticacion.SelectedIndex = 0 Then
            My.Settings.Integridad = "True"
        Else
            My.Settings.Integridad = "False"
        End If
        My.Settings.User = txtNombreUsuario.Text
        My.Settings.Password = txtContraseña.Text
        My.Settings.Save()
        MsgBox("Datos guardados correctamente", MsgBoxStyle.Information, Me.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsuarios.Click
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServidor.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub dgvPerfiles_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvPerfiles.SelectionChanged
        ' CurrentRow is Nothing while the grid is empty or being refilled, for example during
        ' listarPerfiles, so the permission grid is left as it is.
        If dgvPerfiles.CurrentRow Is Nothing Then Exit Sub
        ' Loads the permissions of the selected profile by its id. Column 0 is the hidden
        ' permission id, column 1 the read-only name, and column 2 the editable value that
        ' Button6_Click saves.
        Conexion.listarPermisos(dgvPermisos, dgvPerfiles.Item(0, dgvPerfiles.CurrentRow.Index).Value)
        dgvPermisos.Columns(0).Visible = False
        dgvPermisos.Columns(1).ReadOnly = True
        dgvPermisos.Columns(1).Width = 290
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevoPermiso.Click
        frmInfoPerfil.nuevo = True
        frmInfoPerfil.MdiParent = frmPrincipal
        frmInfoPerfil.Show()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Conexion.listarPerfiles(dgvPerfiles)
        dgvPerfiles.Columns(0).Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarpermiso.Click
        frmInfoPerfil.nuevo = False
        ' Passes both the name, column 1, and the id, column 0, of the selected profile to the
        ' shared frmInfoPerfil instance. This form stays open.
        frmInfoPerfil.nombreTipo = dgvPerfiles.Item(1, dgvPerfiles.CurrentRow.Index).Value
        frmInfoPerfil.idTipo = dgvPerfiles.Item(0, dgvPerfiles.CurrentRow.Index).Value
        frmInfoPerfil.MdiParent = frmPrincipal
        frmInfoPerfil.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarPermiso.Click
        If MsgBox("Realmente desea eliminar el registro?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
            If Conexion.eliminarPerfil(dgvPerfiles.Item(0, dgvPerfiles.CurrentRow.Index).Value) Then

                MsgBox("Registro eliminado correctamente", MsgBoxStyle.Information, Me.Text)
                ' The history text uses column 1 of the current row before the lists are reloaded.
                Conexion.insertarhistorial("Elimino el perfil " & "(" & dgvPerfiles.Item(1, dgvPerfiles.CurrentRow.Index).Value & ")")
                cargarForm()
            Else
                MsgBox("No se pudo eliminar el registro", MsgBoxStyle.Exclamation, Me.Text)
            End If
        End If
        ' Runs whatever the answer or outcome was, so the profile list is always reloaded from the
        ' database afterwards.
        btnUpdate.PerformClick()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardarPermiso.Click
        ' The signed-in user's own profile is protected from permission edits.
        If dgvPerfiles.Item(0, dgvPerfiles.CurrentRow.Index).Value = Usuario.idPerfil Then

            MsgBox("No se puede modificar este perfil por que esta en uso", MsgBoxStyle.Exclamation, "Permisos")
        Else


            ' ok starts True and turns False if any single update fails. Every row is still
            ' attempted, so a failure does not stop the later rows.
            ok = True
            For I = 0 To dgvPermisos.Rows.Count - 1
                If Not Conexion.modificarPermiso(dgvPermisos.Item(0, I).Value, dgvPermisos.Item(2, I).Value) Then ok = False
            Next
            ' On failure no message is shown and the grid is not reloaded, so the edited values
            ' remain on screen.
            If ok = True Then
                MsgBox("Datos guardados correctamente", MsgBoxStyle.Information, "Permisos")
                btnUpdate.PerformClick()
            End If
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPermisos.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarEmpresa.Click
        ' Compares the selected company id, hidden column 0, with the company the user is working
        ' in, which cannot be deleted.
        If dgvEmpresas.Item(0, dgvEmpresas.CurrentRow.Index).Value = Usuario.idEmpresa Then
            MsgBox("No se puede eliminar la empresa por que esta en uso", MsgBoxStyle.Exclamation)
        Else


            If MsgBox("Realmente desea eliminar la Empresa?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
                If Conexion.eliminarEmpresa(dgvEmpresas.Item(0, dgvEmpresas.CurrentRow.Index).Value) Then
                    MsgBox("Empresa eliminada correctamente", MsgBoxStyle.Information, Me.Text)
                    ' The history text reads the row before Button5.PerformClick reloads the
                    ' company grid.
                    Conexion.insertarhistorial("Elimino la Empresa " & "(" & dgvEmpresas.Item(1, dgvEmpresas.CurrentRow.Index).Value & ")")
                    ' Reloads the company grid, then the user grid through cargarForm, then asks
                    ' frmPrincipal to recompute its statistics.
                    Button5.PerformClick()
                    cargarForm()
                    frmPrincipal.estadisticas()
                Else
                    MsgBox("No se pudo eliminar la Empresa", MsgBoxStyle.Exclamation, Me.Text)
                End If
            End If

        End If
    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Shared refresh for the company grid, also triggered by the company delete handler.
        Conexion.listarEmpresas(dgvEmpresas)
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetallesEmpresa.Click
        ' Passes the selected company id to the shared frmEmpresa instance. This form closes
        ' before that form is shown.
        frmEmpresa.idEmpresa = dgvEmpresas.Item(0, dgvEmpresas.CurrentRow.Index).Value
        Me.Close()
        frmEmpresa.MdiParent = frmPrincipal
        frmEmpresa.Show()
    End Sub

    Private Sub cbAutenticacion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAutenticacion.SelectedIndexChanged
        ' Integrated authentication (index 0) does not use the typed user name and password, so
        ' those boxes are disabled. They keep their text, and btnAceptar_Click still saves it.
        If cbAutenticacion.SelectedIndex = 0 Then
            txtNombreUsuario.Enabled = False
            txtContraseña.Enabled = False
        Else
            txtNombreUsuario.Enabled = True
            txtContraseña.Enabled = True

        End If
    End Sub
End Class
