Public Class frmRegistro

    ''' <summary>
    ''' Runs on every ShowDialog, so the days shown are always current. Once the evaluation period
    ''' has ended only Registrar and Salir are offered.
    ''' </summary>
    Private Sub frmRegistro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dias As Integer = SplashScreen1.diasEvaluacion()
        If dias > 0 Then
            lblDias.Text = "Producto de Evaluación: Queda(n) " & dias & " dia(s)"
        Else
            lblDias.Text = "El periodo de evaluación ha terminado"
        End If
        btnEvaluar.Visible = dias > 0
        txtSerial.Focus()
    End Sub

    ''' <summary>
    ''' On success frmRegistrarPrograma closes this form itself; on failure this form stays open.
    ''' </summary>
    Private Sub btnRegistrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistrar.Click
        If txtSerial.Text = "" Or txtNombre.Text = "" Or txtNombreCompleto.Text = "" Or txtEmail.Text = "" Or txtCiudad.Text = "" Or txtTelefono.Text = "" Or txtDireccion.Text = "" Then
            MsgBox("Por favor complete los datos obligatorios", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        frmRegistrarPrograma.serial = txtSerial.Text
        frmRegistrarPrograma.nombre = txtNombre.Text
        frmRegistrarPrograma.nombreCompleto = txtNombreCompleto.Text
        frmRegistrarPrograma.email = txtEmail.Text
        frmRegistrarPrograma.ciudad = txtCiudad.Text
        frmRegistrarPrograma.telefono = txtTelefono.Text
        frmRegistrarPrograma.direccion = txtDireccion.Text
        frmRegistrarPrograma.procedencia = "inicio"
        Using registrar As New frmRegistrarPrograma
            registrar.ShowDialog()
        End Using
    End Sub

    Private Sub btnEvaluar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvaluar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, not just this window.
    ''' </summary>
    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        End
    End Sub

End Class
