Option Explicit On
Imports MySql.Data.MySqlClient

Public Class frmRegistrarPrograma

    ''' <summary>
    ''' Callers set these shared fields before the form loads. serial drives both the lookup and the
    ''' update. procedencia chooses which forms OK closes and whether the restart notice is shown.
    ''' </summary>
    Public Shared serial, nombre, nombreCompleto, email, ciudad, telefono, direccion, procedencia As String
    Private con As MySqlConnection
    Private Servidor As String = "db.example"
    Private Usuario As String = "<usuario>"
    Private Pass As String = "<password>"
    Private BasedeDatos As String = "registro_bd"
    ''' <summary>
    ''' ms1 holds ConectarBD's result from the first worker and ms2 holds registrar's result from
    ''' the second; the completion handlers and OK_Click branch on these strings.
    ''' </summary>
    Private ms1, ms2 As String

    ''' <summary>
    ''' Sets registrado to 'si' and fills the customer fields on the Seriales row for serial. It
    ''' returns "True" once ExecuteNonQuery finishes without a MySqlException and "False" when one
    ''' is caught. The affected row count is not checked, so a serial that matches no row still
    ''' returns "True".
    ''' </summary>
    Public Function registrar()
        Dim mensaje As String = "False"

        ' Parts are not zero-padded, so month 3 and day 5 give "-3-5" rather than "-03-05".
        Dim fecha As String = Now.Year & "-" & Now.Month & "-" & Now.Day


        Try
            con = New MySqlConnection
            con.ConnectionString = "server=" & Me.Servidor & ";user id=" & Me.Usuario & ";password=" & Pass & ";database=" & BasedeDatos & ""
            con.Open()

            Dim cmd As New MySqlCommand("update Seriales set nombre=@nombre,nombreCliente = @nombreCliente,email=@email,registrado='si',nombreequipo=@nombreequipo,ciudad=@ciudad,telefono=@telefono,direccion = @direccion,fecha = @fecha where serial = @serial", con)
            cmd.Parameters.AddWithValue("@nombre", nombre)
            cmd.Parameters.AddWithValue("@nombreCliente", nombreCompleto)
            cmd.Parameters.AddWithValue("@email", email)
            ' nombreequipo stores the name of the local machine.
            cmd.Parameters.AddWithValue("@nombreequipo", My.Computer.Name)
            cmd.Parameters.AddWithValue("@ciudad", ciudad)
            cmd.Parameters.AddWithValue("@telefono", telefono)
            cmd.Parameters.AddWithValue("@direccion", direccion)
            cmd.Parameters.AddWithValue("@fecha", fecha)
            cmd.Parameters.AddWithValue("@serial", serial)
            cmd.ExecuteNonQuery()
            mensaje = "True"
            con.Close()
            con.Dispose()

        Catch ex As MySqlException
            mensaje = "False"
            con.Dispose()
        End Try

        Return mensaje
    End Function


    ''' <summary>
    ''' Returns the registrado value for serial, which the completion handler expects to be "si" or
    ''' "no". When no row matches, ExecuteScalar returns Nothing; CStr keeps it as Nothing, and that
    ''' compares equal to "" in VB. Any exception, including a failed connection, yields "Error".
    ''' </summary>
    Public Function ConectarBD()

        Dim resultadoQuery As String
        Try
            con = New MySqlConnection
            con.ConnectionString = "server=" & Me.Servidor & ";user id=" & Me.Usuario & ";password=" & Pass & ";database=" & BasedeDatos & ""
            con.Open()

            Dim command As MySqlCommand = New MySqlCommand
            command.Connection = con
            command.CommandText = "SELECT registrado FROM Seriales WHERE serial = @serial "
            command.Parameters.AddWithValue("@serial", serial)
            resultadoQuery = CStr(command.ExecuteScalar())

            con.Close()
            con.Dispose()
        Catch ex As Exception
            con.Dispose()
            resultadoQuery = "Error"

        End Try

        Return resultadoQuery

    End Function

    Private Sub frmRegistrarPrograma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' OK stays disabled while the check runs and is re-enabled only by the completion paths
        ' that end the flow.
        Me.OK.Enabled = False
        Me.pb1.Visible = True
        Me.lbl1.Visible = True
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' This runs on a worker thread. ms1 is read afterwards on the UI thread in
        ' RunWorkerCompleted.
        ms1 = CStr(ConectarBD())
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Only "no" goes on to registration by starting BackgroundWorker2; "Error", "" and "si"
        ' show an error and re-enable OK. Any other value matches no branch and leaves OK
        ' disabled.
        If ms1 = "Error" Then
            Me.pb1.Image = My.Resources.notification_error
            Me.lbl1.Text = "Por favor verifique su conexion a internet o " & ControlChars.CrLf & "Comuniquese con soporte tecnico"
            Me.OK.Enabled = True
            Me.Label2.Visible = False
        ElseIf ms1 = "" Then
            Me.pb1.Image = My.Resources.notification_error
            Me.lbl1.Text = "El Serial no es valido, por favor verifique"
            Me.OK.Enabled = True
            Me.Label2.Visible = False
        ElseIf ms1 = "no" Then
            Me.pb1.Image = My.Resources.tick
            Me.lbl1.Text = "Serial correcto"
            Me.PictureBox1.Visible = True
            Me.lb2.Visible = True
            BackgroundWorker2.RunWorkerAsync()
        ElseIf ms1 = "si" Then
            Me.pb1.Image = My.Resources.notification_error
            Me.lbl1.Text = "Este serial ya se encuentra registrado, por favor verifique"
            Me.OK.Enabled = True
            Me.Label2.Visible = False
        End If
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        ' When registration succeeded, OK also closes the form that opened this one. From "inicio"
        ' that is frmRegistro, and frmLogin is brought to the front. From any other origin it is
        ' frmAyuda.
        If procedencia = "inicio" Then
            If ms2 = "True" Then
                Me.Close()
                frmRegistro.Close()
                frmLogin.BringToFront()
            Else
                Me.Close()
            End If
        Else
            If ms2 = "True" Then
                Me.Close()
                frmAyuda.Close()
            Else
                Me.Close()
            End If
        End If

    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        ms2 = CStr(registrar())
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        If ms2 = "True" Then
            Me.PictureBox1.Image = My.Resources.tick
            Me.lb2.Text = "Programa registrado correctamente"

            ' Copies the registration data into user settings. Save writes them out so they
            ' persist after the application exits.
            My.Settings.Serial = serial
            My.Settings.nombre = nombre
            My.Settings.nombreCompleto = nombreCompleto
            My.Settings.ciudad = ciudad
            My.Settings.direccion = direccion
            My.Settings.telefono = telefono
            My.Settings.email = email
            My.Settings.registrado = "si"
            My.Settings.Save()

            ' Only the "principal" origin gets the restart notice; the "inicio" path goes on to
            ' frmLogin through OK_Click.
            If procedencia = "principal" Then
                MsgBox("Programa registrado correctamente, por favor reinicie la  aplicacion para actualizar", MsgBoxStyle.Information)
            End If

        ElseIf ms2 = "False" Then
            PictureBox1.Image = My.Resources.notification_error
            Me.lb2.Text = "No se pudo registrar, comuniquese con soporte tecnico"
        End If
        ' OK is enabled on both outcomes, so the user can always leave once registration has been
        ' attempted.
        OK.Enabled = True
        Me.Label2.Visible = False
    End Sub
End Class
