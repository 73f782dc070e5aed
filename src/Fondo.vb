''' <summary>
''' Main-window background: Defecto, Ninguno or Personalizado. A chosen image is copied to
''' Background\fondo.jpg in the program folder, the file frmPrincipal.cargarfondo looks for.
''' </summary>
Public Class Fondo

    Private Sub Fondo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rbNinguno.Checked = My.Settings.fondo = "Ninguno"
        rbPersonalizado.Checked = My.Settings.fondo = "Personalizado"
        rbDefecto.Checked = Not (rbNinguno.Checked Or rbPersonalizado.Checked)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, pbVistaPrevia.Click
        Try
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim anterior As System.Drawing.Image = pbVistaPrevia.Image
                pbVistaPrevia.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
                If anterior IsNot Nothing Then anterior.Dispose()
                rbPersonalizado.Checked = True
            End If
        Catch ex As Exception
            MsgBox("Archivo incorrecto", MsgBoxStyle.Exclamation, Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        If rbDefecto.Checked Then My.Settings.fondo = "Defecto"
        If rbNinguno.Checked Then My.Settings.fondo = "Ninguno"
        If rbPersonalizado.Checked Then
            ' The file cargarfondo looks for; rutaFondo gets it with this system's separators, since
            ' cargarfondo loads rutaFondo itself.
            Dim destino As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "Background", "fondo.jpg")
            If OpenFileDialog1.FileName <> "" Then
                My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, destino, True)
            End If
            ' Without a copied file cargarfondo falls back to Defecto.
            My.Settings.fondo = "Personalizado"
            My.Settings.rutaFondo = destino
        End If
        My.Settings.Save()
        frmPrincipal.cargarfondo()
        MsgBox("Datos guardados correctamente", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
