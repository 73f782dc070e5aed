''' <summary>
''' Chooses the company to work in, after login (procedencia "Login") or from "Cambiar de Empresa"
''' (procedencia "Principal"). With no company yet, the first one is created through frmEmpresa.
''' </summary>
Public Class frmEmpresas
    Public Shared procedencia As String

    Public Sub cargarForm()
        Conexion.listarEmpresas(dgvEmpresas)
        btnNuevo.Visible = Permisos.crearEmpresa = True
    End Sub

    Private Sub frmEmpresas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarForm()
        ' With no company yet, the first one has to be created before anything else.
        If Conexion.verificarEmpresa() = 0 Then btnNuevo_Click(btnNuevo, e)
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        ' idEmpresa 0 puts frmEmpresa in new-company mode; the list is reloaded once it closes.
        frmEmpresa.idEmpresa = 0
        Using nueva As New frmEmpresa
            nueva.ShowDialog()
        End Using
        cargarForm()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        If dgvEmpresas.CurrentRow Is Nothing Then Exit Sub
        Usuario.idEmpresa = dgvEmpresas.Item(0, dgvEmpresas.CurrentRow.Index).Value
        Usuario.nombreEmpresa = dgvEmpresas.Item(1, dgvEmpresas.CurrentRow.Index).Value
        ' Shown first, so the statistics grids are filled on a shown form.
        frmPrincipal.Show()
        frmPrincipal.cargarform()
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        If procedencia = "Principal" Then
            frmPrincipal.Show()
            Me.Close()
        Else
            End
        End If
    End Sub
End Class
