Public NotInheritable Class SplashScreen1

    ''' <summary>
    ''' Days of evaluation left, by frmPrincipal's formula; also kept in Usuario.cantidad. An empty
    ''' or unreadable fechaFinal counts as expired (0).
    ''' </summary>
    Public Shared Function diasEvaluacion() As Integer
        Dim dias As Integer = 0
        Try
            Dim resta As TimeSpan = CDate(My.Settings.fechaFinal) - Now
            dias = resta.TotalDays
        Catch ex As Exception
        End Try
        Usuario.cantidad = dias
        Return dias
    End Function

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblVersion.Text = String.Format(lblVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' This is the main form: it only hides, because closing it ends the program.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        If My.Settings.Serial = "Evaluacion" Then
            ' The evaluation period starts at the first start and is saved at once.
            If My.Settings.fechaFinal = "" Then
                My.Settings.fechaFinal = Now.AddDays(30).ToString()
                My.Settings.Save()
            End If
            diasEvaluacion()
        End If

        If Conexion.verificarBaseDatos(My.Settings.Integridad, My.Settings.Servidor, My.Settings.User, My.Settings.Password) = 0 Then
            MsgBox("No se pudo conectar con la base de datos " & My.Settings.BaseDatos & " en el servidor " & My.Settings.Servidor, MsgBoxStyle.Critical)
            End
        End If

        If Conexion.verificarUsuario() = 0 Then
            frmNuevoUsuario.Show()
        Else
            frmLogin.Show()
        End If
        Me.Hide()

        If My.Settings.Serial = "Evaluacion" Then
            frmRegistro.ShowDialog()
        End If
    End Sub

End Class
