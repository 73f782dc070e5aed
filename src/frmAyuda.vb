''' <summary>
''' Shows the program version and the registration data kept in the settings, and in evaluation mode
''' lets the user type a serial and contact details. Registering copies the seven fields into the
''' shared fields of frmRegistrarPrograma and shows a new instance of it modally; once the product
''' is registered, the fields and the button are locked.
''' </summary>
Public Class frmAyuda

    ''' <summary>
    ''' Shows the version and the registration state; the registered data come from the settings
    ''' that frmRegistrarPrograma saved.
    ''' </summary>
    Private Sub frmAyuda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' String.Format fills the label's own designer text with the version, so Major 2 and Minor
        ' 3 go into its first and second format items.
        lblVersion.Text = String.Format(lblVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        txtNombre.Text = My.Settings.nombre
        txtNombreCompleto.Text = My.Settings.nombreCompleto
        txtEmail.Text = My.Settings.email
        txtCiudad.Text = My.Settings.ciudad
        txtTelefono.Text = My.Settings.telefono
        txtDireccion.Text = My.Settings.direccion
        If My.Settings.Serial = "Evaluacion" Then
            ' The count is the one SplashScreen1.diasEvaluacion stored at startup, not recomputed
            ' here.
            lblEstado.Text = "Producto de Evaluación: Queda(n) " & Usuario.cantidad & " dia(s)"
        Else
            txtSerial.Text = My.Settings.Serial
            lblEstado.Text = "Producto Registrado"
            GroupBox1.Enabled = False
            btnRegistrar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' On success frmRegistrarPrograma closes this form and asks for a restart.
    ''' </summary>
    Private Sub btnRegistrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistrar.Click
        ' All seven fields are required; Or evaluates every test, and any empty field stops here.
        If txtSerial.Text = "" Or txtNombre.Text = "" Or txtNombreCompleto.Text = "" Or txtEmail.Text = "" Or txtCiudad.Text = "" Or txtTelefono.Text = "" Or txtDireccion.Text = "" Then
            MsgBox("Por favor complete los datos obligatorios", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' These are Shared, so the values reach the instance created below.
        frmRegistrarPrograma.serial = txtSerial.Text
        frmRegistrarPrograma.nombre = txtNombre.Text
        frmRegistrarPrograma.nombreCompleto = txtNombreCompleto.Text
        frmRegistrarPrograma.email = txtEmail.Text
        frmRegistrarPrograma.ciudad = txtCiudad.Text
        frmRegistrarPrograma.telefono = txtTelefono.Text
        frmRegistrarPrograma.direccion = txtDireccion.Text
        frmRegistrarPrograma.procedencia = "principal"
        Using registrar As New frmRegistrarPrograma
            registrar.ShowDialog()
        End Using
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
