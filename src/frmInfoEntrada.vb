''' <summary>
''' Records one goods-in or goods-out movement for a chosen article and quantity. procedencia picks
''' the title and icon at load, the insert call on Accept and the list reopened by volver; any value
''' other than "Salidas" acts as goods-in. After a save the form logs the movement, returns to the
''' list as a child of frmPrincipal and refreshes its statistics.
''' </summary>
Public Class frmInfoEntrada
    ''' <summary>
    ''' Set these before showing the form. procedencia, "Entradas" or "Salidas", chooses goods-in
    ''' or goods-out and the list the form returns to.
    ''' </summary>
    Public Shared nuevo As Boolean
    Public Shared procedencia As String

    Private Sub frmInfoEntrada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If procedencia = "Salidas" Then
            Text = "Salidas"
            Label1.Text = "Nueva Salida"
            PictureBox2.Image = My.Resources.Salidas
        End If
        Conexion.listarArticulos(cbArticulo)
    End Sub

    ''' <summary>
    ''' Closes this form, then shows the default instance of the chosen list inside frmPrincipal.
    ''' </summary>
    Private Sub volver()
        Me.Close()
        If procedencia = "Salidas" Then
            frmSalidas.MdiParent = frmPrincipal
            frmSalidas.Show()
        Else
            frmEntradas.MdiParent = frmPrincipal
            frmEntradas.Show()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        volver()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' The quantity is checked only for being non-empty; the KeyPress handler below keeps typed
        ' input to digits.
        If cbArticulo.SelectedValue Is Nothing Or txtCantidad.Text = "" Then
            MsgBox("Por favor complete los datos obligatorios", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim correct As Boolean
        If procedencia = "Salidas" Then
            ' The article id and the quantity text go straight to Conexion.
            correct = Conexion.insertarVenta(cbArticulo.SelectedValue, txtCantidad.Text)
        Else
            correct = Conexion.insertarCompra(cbArticulo.SelectedValue, txtCantidad.Text)
        End If
        If correct = True Then
            ' The history entry is written only after the save returns True.
            Conexion.insertarhistorial("Inserto una nueva " & If(procedencia = "Salidas", "salida", "entrada") & " del articulo (" & cbArticulo.Text & ")")
            MsgBox("Datos guardados correctamente", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
            volver()
            ' Statistics are recalculated after the list is back, so the totals include the new
            ' movement.
            frmPrincipal.estadisticas()
        Else
            MsgBox("No se pudo guardar los datos, por favor verifique", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
        End If
    End Sub

    Private Sub txtCantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCantidad.KeyPress
        ' Only digits and Backspace get through.
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
End Class
