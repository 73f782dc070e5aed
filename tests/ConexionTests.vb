Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ConexionTests

    ' La contraseña se guarda cifrada con el nombre de usuario; el login la recupera con UnEncryptStr.
    <Fact>
    Public Sub ContrasenaCifradaSeRecuperaSoloConSuUsuario()
        Dim cifrada As String = MinoDor.Conexion.EncryptStr("secreto1", "admin")
        Assert.NotEqual("secreto1", cifrada)
        Assert.Equal("secreto1", MinoDor.Conexion.UnEncryptStr(cifrada, "admin"))
        Assert.NotEqual("secreto1", MinoDor.Conexion.UnEncryptStr(cifrada, "otro"))
    End Sub

End Class
