''' <summary>
''' Holds one Shared Integer flag per application action, such as creating, editing, deleting or
''' printing records, running reports, Excel import and export, backups, users, profiles,
''' permissions and the server setting. It has no methods, so other code in the process sets and
''' reads these values directly. Because the fields are Shared, each value is global to the process
''' and lasts until something overwrites it. Every field starts at -1, and it keeps that value until
''' some other code assigns to it. Anything that reads a flag before it is set therefore sees -1.
''' </summary>
Public Class Permisos

    Public Shared crearEmpresa As Integer = -1
    Public Shared modificarEmpresa As Integer = -1
    Public Shared eliminarEmpresa As Integer = -1
    Public Shared crearArticulo As Integer = -1
    Public Shared editarArticulo As Integer = -1
    Public Shared eliminarArticulo As Integer = -1
    Public Shared imprimirArticulos As Integer = -1
    Public Shared crearSalida As Integer = -1
    Public Shared imprimirSalidas As Integer = -1
    Public Shared crearEntrada As Integer = -1
    Public Shared imprimirEntradas As Integer = -1
    Public Shared crearTipo As Integer = -1
    Public Shared editarTipo As Integer = -1
    Public Shared eliminarTipo As Integer = -1
    Public Shared imprimirTipos As Integer = -1
    Public Shared crearPresentacion As Integer = -1
    Public Shared editarPresentacion As Integer = -1
    Public Shared eliminarPresentacion As Integer = -1
    Public Shared imprimirPresentaciones As Integer = -1
    Public Shared crearUbicacion As Integer = -1
    Public Shared editarUbicacion As Integer = -1
    Public Shared eliminarUbicacion As Integer = -1
    Public Shared imprimirUbicaciones As Integer = -1
    Public Shared listadoExistencias As Integer = -1
    Public Shared articulosTipo As Integer = -1
    Public Shared articulosPresentcaion As Integer = -1
    Public Shared articulosUbicacion As Integer = -1
    Public Shared salidasPeriodo As Integer = -1
    Public Shared salidasArticulo As Integer = -1
    Public Shared entradasPeriodo As Integer = -1
    Public Shared entradasArticulo As Integer = -1
    Public Shared exportarExcel As Integer = -1
    Public Shared importarExcel As Integer = -1
    Public Shared exportarBackup As Integer = -1
    Public Shared importarBackup As Integer = -1
    Public Shared crearUsuario As Integer = -1
    Public Shared editarUsuario As Integer = -1
    Public Shared eliminarUsuario As Integer = -1
    Public Shared crearPerfil As Integer = -1
    Public Shared editarPerfil As Integer = -1
    Public Shared eliminarPerfil As Integer = -1
    Public Shared editarPermisos As Integer = -1
    Public Shared editarServidor As Integer = -1

End Class
