' Helper de las pruebas: cierra los MessageBox que abre el programa y guarda sus textos.
Public Module Dialogos

    ''' <summary>
    ''' Runs the action while a 50 ms timer polls the open forms. A form with a private msgbox_text
    ''' field is treated as a message box: its text is recorded and its DialogResult is set, which
    ''' closes a modal box. This lets the action's modal calls return instead of blocking the test.
    ''' </summary>
    Public Function Responder(ByVal accion As Action, Optional ByVal respuesta As DialogResult = DialogResult.OK) As List(Of String)
        Dim textos As New List(Of String)
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   ' ToList takes a snapshot, because closing a box changes
                                   ' OpenForms while the loop is still running.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       If campo IsNot Nothing Then
                                           textos.Add(CStr(campo.GetValue(f)))
                                           f.DialogResult = respuesta
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        Try
            accion()
            ' DoEvents lets any pending tick close a box raised at the very end of the action.
            Application.DoEvents()
        Finally
            ' The timer stops even when the action throws, so no later test has its boxes answered
            ' by this timer.
            reloj.Stop()
        End Try
        Return textos
    End Function

    ' Pulsa el botón Aceptar de los diálogos de Mono (archivos, impresión) cuando aparecen, da cada paso extra y cierra los MessageBox.
    Public Function Aceptar(ByVal accion As Action, Optional ByVal paso As Action = Nothing) As List(Of String)
        Dim reloj As New Timer With {.Interval = 100}
        ' Clicks the accept button of every form whose type is named DialogForm, then calls paso.
        ' This happens on every 100 ms tick, so paso runs repeatedly and must check for itself
        ' whether there is anything to do.
        AddHandler reloj.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "DialogForm").ToList()
                                       CType(f.AcceptButton, Button).PerformClick()
                                   Next
                                   If paso IsNot Nothing Then paso()
                               End Sub
        reloj.Start()
        Try
            Return Responder(accion)
        Finally
            reloj.Stop()
        End Try
    End Function

End Module
