''' <summary>
''' Keeps the logged-in user's and company's data in shared fields for the whole program, and wraps
''' image bytes fetched through Conexion in memory streams; idEmpresa must be set before
''' ObtenerImagen is called, since it picks which company image is read.
''' </summary>
Public Class Usuario
    Public Shared filtro As Integer = 0
    Public Shared idUsuario, nombreUsuario, idPerfil, nombreCompleto, contraseña, nivel, telefono, correo, cantidad, filtroTipo, filtroPresentacion, filtroUbicacion As Object
    Public Shared ms As IO.MemoryStream
    Public Shared idEmpresa As Integer
    Public Shared nombreEmpresa As String

    ''' <summary>
    ''' Both functions share ms; when extraction fails the exception is discarded and
    ''' Nothing is returned.
    ''' </summary>
    Public Shared Function ObtenerImagen() As IO.MemoryStream
        Try
            ms = New IO.MemoryStream(Conexion.ExtraerImagenEmpresa(idEmpresa))
        Catch ex As Exception
            ms = Nothing

        End Try
        Return ms
    End Function

    Public Shared Function ObtenerImagenArticulo(ByVal idArticulo As Integer) As IO.MemoryStream
        Try
            ' Unlike ObtenerImagen, this picks the article from its argument rather than from a
            ' shared field.
            ms = New IO.MemoryStream(Conexion.ExtraerImagenArticulo(idArticulo))
        Catch ex As Exception
            ms = Nothing

        End Try
        Return ms
    End Function
End Class
