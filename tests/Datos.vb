Imports System.Data
Imports System.Drawing
Imports MinoDor
Imports Xunit

' Helper de las pruebas: filas de partida creadas con las funciones de Conexion.
Public Module Datos

    Public Function Id(ByVal columna As String, ByVal tabla As String, ByVal nombre As String) As Integer
        Return CInt(Conexion.ObtenerIDColumna("id" & columna, "nombre" & columna, tabla, nombre))
    End Function

    ' La descripción de la última entrada del historial.
    Public Function UltimoHistorial() As String
        Dim historial As New DataGridView
        Conexion.listaHistorial(historial, "select * from historial order by idHistorial desc")
        Return CStr(CType(historial.DataSource, DataTable).Rows(0)("descripcion"))
    End Function

    ' Empresa con logo, tipo, presentación, ubicación y un artículo con 10 unidades; Usuario.idEmpresa queda en la empresa nueva.
    Public Function NuevoArticulo(ByVal sufijo As String) As Integer
        Dim png As New IO.MemoryStream
        Using bmp As New Bitmap(4, 4)
            bmp.Save(png, Imaging.ImageFormat.Png)
        End Using
        Dim foto As New PictureBox With {.Image = Image.FromStream(New IO.MemoryStream(png.ToArray()))}
        Assert.True(Conexion.insertarEmpresa("900" & sufijo, "Empresa " & sufijo, "604", "Calle 1", 5001, 5, "admin", "", "", "", "", "", "", foto, ""))
        Usuario.idEmpresa = Id("Empresa", "empresa", "Empresa " & sufijo)
        Assert.True(Conexion.insertarTipo("Tipo " & sufijo, "Si"))
        Assert.True(Conexion.insertarPresentacion("Pres " & sufijo, "Si"))
        Assert.True(Conexion.insertarUbicacion("Ubic " & sufijo))
        Assert.True(Conexion.insertarProducto("77" & sufijo, "Art " & sufijo, Id("Tipo", "tipo", "Tipo " & sufijo), "10", "desc",
                                              Id("Presentacion", "presentacion", "Pres " & sufijo), foto, "",
                                              Id("Ubicacion", "ubicacion", "Ubic " & sufijo), Usuario.idEmpresa))
        Return Id("Producto", "producto", "Art " & sufijo)
    End Function

End Module
