' Draws the shared letterhead for a printed page onto the PrintPageEventArgs graphics. It places a
' logo read from the stream that Usuario.ObtenerImagen returns, the company fields held in
' Conexion's shared members, the current time, the page number the caller passes and a footer
' contact line, all separated by horizontal rules. Callers invoke crearEncabezado once per page.
Imports System.Drawing.Printing
Public Class Informes
    ''' <summary>
    ''' Shared and mutable, so a change by any caller applies to every later use in the process.
    ''' </summary>
    Public Shared filas As Integer = 27, filasInformes As Integer = 8
    Public Shared Sub crearEncabezado(ByRef documento As PrintPageEventArgs, ByVal pagina As Integer)
        'dibujo el membrete
        documento.Graphics.DrawLine(Pens.Black, 30, 20, 800, 20)

        ' The image is disposed before its stream, so the stream stays open for as long as
        ' Image.FromStream's result is in use.
        Using imagenStream As System.IO.Stream = Usuario.ObtenerImagen()
            Using imagen As Image = Image.FromStream(imagenStream)
                documento.Graphics.DrawImage(imagen, 30, 30, 120, 120)
            End Using
        End Using
        ' The logo spans y 30 to 150, so this rule sits just below it.
        documento.Graphics.DrawLine(Pens.Black, 30, 160, 800, 160)
        Using fuenteTitulo As New Font("Lucida Bright", 20, FontStyle.Bold), fuenteTexto As New Font("Lucida Bright", 12, FontStyle.Regular), fuentePie As New Font("Lucida Bright", 10, FontStyle.Bold)
            documento.Graphics.DrawString(Conexion.nombreempresa, fuenteTitulo, Brushes.Black, 160, 30)
            documento.Graphics.DrawString(Conexion.nitrut, fuenteTexto, Brushes.Black, 165, 65)
            documento.Graphics.DrawString(Conexion.direccion, fuenteTexto, Brushes.Black, 165, 85)
            documento.Graphics.DrawString(Conexion.ciudad & "-" & Conexion.departamento, fuenteTexto, Brushes.Black, 165, 105)
            documento.Graphics.DrawString("""" & Conexion.slogan & """", fuenteTexto, Brushes.Black, 165, 125)
            ' Now becomes text through an implicit conversion, so its format follows the current
            ' culture.
            documento.Graphics.DrawString(Now, fuenteTexto, Brushes.Black, 580, 125)
            documento.Graphics.DrawString("Pagina " & pagina, fuenteTexto, Brushes.Black, 700, 30)
            ' The footer at y 1050 is below the rule at y 1030.
            documento.Graphics.DrawString("Tel(s): " & Conexion.telefono & " - " & Conexion.otrotelefono & "    Cel: " & Conexion.celular & "    Fax: " & Conexion.fax & "     E-mail: " & Conexion.email, fuentePie, Brushes.Black, 30, 1050)
        End Using
        ' Page content drawn by the caller has to stay between this rule and the one at y 1030, or
        ' it overlaps the letterhead.
        documento.Graphics.DrawLine(Pens.Black, 30, 220, 800, 220)
        documento.Graphics.DrawLine(Pens.Black, 30, 1030, 800, 1030)
        'fin membrete
    End Sub
End Class
