''' <summary>
''' Adds or renames a presentation: Load fills the name box from the shared fields, and Aceptar
''' inserts or updates through Conexion and writes a history entry. Both Aceptar and Button2 then
''' close this dialog and show frmPresentaciones inside frmPrincipal.
''' </summary>
Public Class frmInfoPresentacion
    ''' <summary>
    ''' Set these before showing the form. nuevo chooses insert or update; idTipo and nombreTipo
    ''' are the id and name of the presentation to rename when nuevo is False.
    ''' </summary>
    Public Shared nuevo As Boolean
    Public Shared idTipo As Integer
    Public Shared nombreTipo As String

    Private Sub frmInfoPresentacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If nuevo = True Then
            txtNombre.Text = ""
        Else
            txtNombre.Text = nombreTipo
        End If
        txtNombre.Select()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        frmPresentaciones.MdiParent = frmPrincipal
        frmPresentaciones.Show()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Only an exactly empty name is refused; a name of spaces still goes on to Conexion.
        If txtNombre.Text = "" Then
            MsgBox("Por favor complete los datos obligatorios", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim correct As Boolean
        ' History is written only after a successful save. A failed save leaves no entry and keeps
        ' this form open with the typed name.
        If nuevo = True Then
            correct = Conexion.insertarPresentacion(txtNombre.Text, "Si")
            If correct Then Conexion.insertarhistorial("Inserto una nueva Presentacion (" & txtNombre.Text & ")")
        Else
            correct = Conexion.modificarPresentacion(idTipo, txtNombre.Text)
            If correct Then Conexion.insertarhistorial("modifico la Presentacion (" & txtNombre.Text & ")")
        End If
        If correct = True Then
            MsgBox("Datos guardados correctamente", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
            ' Reuses Button2's close-and-show path, so a saved edit and a cancelled one return to
            ' the same list.
            Button2_Click(sender, e)
        Else
            MsgBox("No se pudo guardar los datos, por favor verifique", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
        End If
    End Sub
End Class
