Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.Office.Interop


''' <summary>
''' Holds all of the application's database access as Shared members, so callers use Conexion.method
''' without creating an instance. Most methods open their own SqlConnection from cadenaConexion, run
''' one statement, close it, and then bind the result to a WinForms control or return a single
''' value. Many queries filter by Usuario.idEmpresa, so that field must be set before those calls.
''' </summary>
Public Class Conexion

    ''' <summary>
    ''' Built once, when the class is first used, from My.Settings. Settings changed later in the
    ''' session do not rebuild this string, while crear_backup, restaurar_backup and
    ''' verificarBaseDatos assemble their own. When Integridad is true, SqlClient uses Windows
    ''' authentication and ignores the user and password parts.
    ''' </summary>
    Public Shared cadenaConexion As String = "Integrated Security = " & My.Settings.Integridad & ";data source =" & My.Settings.Servidor & "; Initial Catalog = " & My.Settings.BaseDatos & ";user=" & My.Settings.User & ";password=" & My.Settings.Password
    ''' <summary>
    ''' These twelve Shared fields hold company details for the whole session. ObtenerInfoEmpresa
    ''' overwrites all of them from one empresa row when that row exists. In those rows ciudad and
    ''' departamento hold names looked up from their ids, not the ids themselves, and every field
    ''' stays Nothing until that call.
    ''' </summary>
    Public Shared nitrut As String
    Public Shared nombreempresa As String
    Public Shared direccion As String
    Public Shared telefono As String
    Public Shared otrotelefono As String
    Public Shared fax As String
    Public Shared celular As String
    Public Shared ciudad As String
    Public Shared departamento As String
    Public Shared paginaweb As String
    Public Shared email As String
    Public Shared slogan As String


#Region "usuario"
    ''' <summary>
    ''' Returns the number of usuario rows as a string, or "0" when the connection or the query
    ''' fails, so a caller cannot tell an empty table from an unreachable server. No return type is
    ''' declared, so the value reaches the caller as Object.
    ''' </summary>
    Public Shared Function verificarUsuario()
        Dim cantidad As String = "0"
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim cm As New SqlCommand
            cm.Connection = cn
            cm.CommandText = "select count(*) from usuario"
            ' ExecuteScalar yields the COUNT as an Integer, and assigning it to the String
            ' variable converts it, for example 3 becomes "3".
            cantidad = cm.ExecuteScalar
            cn.Close()
        Catch ex As Exception
            cantidad = "0"
        End Try
        Return cantidad
    End Function
    ''' <summary>
    ''' Loads every user with its profile name and binds the table to the grid, where the quoted
    ''' aliases become the column headers. Because of the inner join, a user whose idPerfil has no
    ''' perfil row does not appear.
    ''' </summary>
    Public Shared Sub listaUsuarios(ByRef dgvUsuarios As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idUsuario as 'No.',nombreUsuario as 'Usuario',nombreCompleto as 'Nombre',perfil.nombrePerfil as 'Perfil' from usuario inner join perfil on usuario.idPerfil=perfil.idPerfil"

            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            ' Assigning a new DataTable replaces whatever the grid showed before rather than
            ' adding to it.
            dgvUsuarios.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Gives the same column layout as listaUsuarios, limited to user names that begin with the
    ''' given text.
    ''' </summary>
    Public Shared Sub FiltrarUsuarios(ByRef dgvUsuarios As DataGridView, ByVal nombreUsuario As String)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idUsuario as 'No.',nombreUsuario as 'Usuario',nombreCompleto as 'Nombre',perfil.nombrePerfil as 'Perfil' from usuario inner join perfil on usuario.idPerfil=perfil.idPerfil where nombreUsuario like @nombreUsuario"

            da = New SqlDataAdapter(cadenaSQL, cn)
            ' The trailing % turns the value into a prefix match: "ad" becomes "ad%" and matches
            ' both admin and adrian, while an empty string becomes "%" and matches every user. A %
            ' or _ typed by the user also acts as a wildcard.
            da.SelectCommand.Parameters.AddWithValue("@nombreUsuario", nombreUsuario & "%")
            da.Fill(dt)
            dgvUsuarios.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Adds one user with a photo and returns True on success, or False after a message box on a
    ''' database error. The arguments are untyped, so their values go straight into the SqlParameter
    ''' objects. imagen is used late-bound and must expose an Image that is not Nothing. Only
    ''' SqlException is caught, so a failure while saving the picture reaches the caller after
    ''' Finally closes the connection.
    ''' </summary>
    Public Shared Function insertarUsuario(ByVal nombreUsuario, ByVal idPerfil, ByVal nombreCompleto, ByVal contraseña, ByVal telefono, ByVal correo, ByRef imagen, ByVal Text)
        Dim cn As New SqlConnection
        Dim resp As Boolean = False
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim valor As String() = Split(Text, "\")
            Array.Reverse(valor)
            Dim ms As New System.IO.MemoryStream
            ' Encodes the picture in the format it was loaded with (RawFormat), so the stored
            ' bytes can be turned back into an image once ExtraerImagen reads them.
            imagen.Image.Save(ms, imagen.image.RawFormat)
            Dim arr() As Byte = ms.GetBuffer()
            ' The insert names no columns, so the values must follow the table's column order
            ' after the id column: user name, full name, profile id, phone, mail, password, photo.
            ' CargarInfoUsuario reads these back by the same positions, 1 to 6.
            Dim cm As New SqlCommand("insert into usuario values(@nombreUsuario,@nombreCompleto,@idPerfil,@telefono,@correo,@contrasena,@foto)", cn)
            With cm
                .Parameters.Add(New SqlParameter("@nombreUsuario", SqlDbType.VarChar)).Value = nombreUsuario
                .Parameters.Add(New SqlParameter("@nombreCompleto", SqlDbType.Text)).Value = nombreCompleto
                .Parameters.Add(New SqlParameter("@idPerfil", SqlDbType.Int)).Value = idPerfil
                .Parameters.Add(New SqlParameter("@telefono", SqlDbType.VarChar)).Value = telefono
                .Parameters.Add(New SqlParameter("@correo", SqlDbType.Text)).Value = correo
                ' The password is stored exactly as passed. Because CargarInfoUsuario decrypts it
                ' with UnEncryptStr and the user name as key, callers must pass
                ' EncryptStr(password, nombreUsuario).
                .Parameters.Add(New SqlParameter("@contrasena", SqlDbType.VarChar)).Value = contraseña
                .Parameters.Add(New SqlParameter("@foto", SqlDbType.Image)).Value = arr
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            ' One specific ErrorCode value gets the friendlier "user name already exists" message,
            ' and any other SqlException shows its own text. The other insert and update methods
            ' that use this value handle it the same way.
            If ex.ErrorCode = -2146232060 Then
                MsgBox("Este Nombre de Usuario ya existe, por favor verifique la informacion", MsgBoxStyle.Exclamation)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Reversible character shift keyed by P. Each character code of S is raised by the matching
    ''' key character code plus 64, then wrapped once by 256. An empty key returns S unchanged, and
    ''' an empty S returns an empty string. UnEncryptStr with the same key reverses the result, and
    ''' the user name serves as the key for stored passwords.
    ''' </summary>
    Public Shared Function EncryptStr(ByVal S As String, ByVal P As String) As String
        Dim i As Integer, Cv As Integer, Ck As Integer, T As String
        T = ""
        If Len(P) > 0 Then
            ' Mid and Asc are 1-based VB string functions, so i runs over positions 1 to Len(S).
            For i = 1 To Len(S)
                Cv = Asc(Mid(S, i, 1))
                ' The first Len(P) characters use the key in order, and after that the position is
                ' i Mod Len(P) + 1. With a three-character key, positions 1, 2 and 3 use key
                ' characters 1, 2 and 3. Positions 4, 5 and 6 then use 2, 3 and 1, and position 7
                ' uses 2 again.
                If i > Len(P) Then
                    Ck = Asc(Mid(P, i Mod Len(P) + 1, 1))
                Else
                    Ck = Asc(Mid(P, i, 1))
                End If
                ' Example: "A" (65) with key character "B" (66) gives 65 + 66 + 64 = 195, which is
                ' under 256, so Chr(195) is written. "z" (122) with key "z" gives 308, which wraps
                ' to 52, the character "4".
                Cv = Cv + Ck + 64
                ' Only one subtraction is made, so the result stays within 0 to 255 only while
                ' code plus key code plus 64 is below 512.
                If Cv > 255 Then Cv = Cv - 256
                T = T + Chr(Cv)
            Next i
        Else
            T = S
        End If
        EncryptStr = T
    End Function
    ''' <summary>
    ''' Inverse of EncryptStr. It walks the same key positions, subtracts the key code and 64, and
    ''' adds 256 back when the result is negative. Only the same key gives back the original text.
    ''' Decrypting with a different user name produces other characters without raising any error.
    ''' </summary>
    Public Shared Function UnEncryptStr(ByVal S As String, ByVal P As String) As String
        Dim i As Integer, Cv As Integer, Ck As Integer, T As String
        T = ""
        If Len(P) > 0 Then
            For i = 1 To Len(S)
                Cv = Asc(Mid(S, i, 1))
                If i > Len(P) Then
                    Ck = Asc(Mid(P, i Mod Len(P) + 1, 1))
                Else
                    Ck = Asc(Mid(P, i, 1))
                End If
                Cv = Cv - Ck - 64
                ' Continuing the EncryptStr example: 52 - 122 - 64 = -134, the sign is -1, and 256
                ' - 134 = 122 restores "z". For "A", 195 - 66 - 64 = 65 needs no wrap.
                If Math.Sign(Cv) = -1 Then Cv = 256 + Cv
                T = T + Chr(Cv)
            Next i
        Else
            T = S
        End If
        UnEncryptStr = T
    End Function

    ''' <summary>
    ''' Binds every perfil row to the combo, showing nombrePerfil and returning idPerfil through
    ''' SelectedValue. CargarInfoUsuario later sets SelectedValue against these bound idPerfil
    ''' values, so this call has to come first.
    ''' </summary>
    Public Shared Sub listaPerfiles(ByRef cbPerfiles As ComboBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select * from perfil"

            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            cbPerfiles.DataSource = dt
            cbPerfiles.ValueMember = "idPerfil"
            cbPerfiles.DisplayMember = "nombrePerfil"
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the stored photo bytes of one user, for turning back into an image. Opening and
    ''' querying happen outside any Try, so a connection or query error is thrown to the caller
    ''' instead of being shown here.
    ''' </summary>
    Public Shared Function ExtraerImagen(ByVal idUsuario As Integer) As Byte()
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "Select foto From usuario Where idUsuario = " & idUsuario
        ' When no user has this id, ExecuteScalar returns Nothing and the method returns a Nothing
        ' array.
        ExtraerImagen = cm.ExecuteScalar
        cn.Close()
    End Function
    ''' <summary>
    ''' Fills the user edit form from one usuario row by column position. These positions match the
    ''' order used by insertarUsuario's positional insert, so adding or reordering columns in
    ''' usuario shifts every index here. For an unknown id the loop never runs and the controls keep
    ''' their previous text.
    ''' </summary>
    Public Shared Sub CargarInfoUsuario(ByVal idUsuario As Integer, ByRef txtNombreUsuario As TextBox, ByRef txtNombreCompleto As TextBox, _
                                        ByRef cbPerfil As ComboBox, ByRef txtTelefono As TextBox, ByRef txtCorreo As TextBox, ByRef txtContraseña As TextBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim cadenaSQL = "select * from usuario where idUsuario = " & idUsuario
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)

            For Each fila As DataRow In dt.Rows
                txtNombreUsuario.Text = fila(1)
                txtNombreCompleto.Text = fila(2)

                ' Selects the combo item whose idPerfil equals column 3, which needs the combo
                ' already bound by listaPerfiles.
                cbPerfil.SelectedValue = fila(3)
                txtTelefono.Text = fila(4)
                txtCorreo.Text = fila(5)
                ' Column 6 is decrypted with column 1, the user name, as key. Renaming a user
                ' therefore requires mofificarUsuario to receive the password re-encrypted under
                ' the new name.
                txtContraseña.Text = UnEncryptStr(fila(6), fila(1))
            Next
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the password column for the given user name exactly as stored, still in EncryptStr
    ''' form, or Nothing when no user has that name. No return type is declared, so the caller
    ''' receives an Object.
    ''' </summary>
    Public Shared Function recuperarContraseña(ByVal nombreUsuario As String)
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "Select contrasena From usuario Where nombreUsuario = @nombreUsuario"
        ' Appending an empty string turns a Nothing name into "", so the parameter always carries
        ' a value.
        cm.Parameters.AddWithValue("@nombreUsuario", nombreUsuario & "")
        Dim resultado As String = cm.ExecuteScalar
        cn.Close()
        Return resultado
    End Function
    ''' <summary>
    ''' Copies the named user's data into Usuario's Shared fields, which insertarhistorial reads
    ''' when it writes log rows. Call this first, so that the log records this user. When the name
    ''' matches no row nothing is assigned, and earlier values remain in Usuario.
    ''' </summary>
    Public Shared Sub CargarDatosUsuario(ByVal nombreUsuario As String)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            ' The loop below reads this select list by position, so the column list and the
            ' indexes must be changed together.
            Dim cadenaSQL = "select idUsuario,nombreUsuario,usuario.idPerfil,perfil.nombrePerfil,nombreCompleto,contrasena,telefono,correo from usuario inner join perfil on usuario.idPerfil=perfil.idPerfil where nombreUsuario = @nombreUsuario"
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("@nombreUsuario", nombreUsuario & "")
            da.Fill(dt)

            For Each fila As DataRow In dt.Rows
                Usuario.idUsuario = fila(0) 'id del usuario
                Usuario.nombreUsuario = fila(1) 'nombre del usuario
                Usuario.idPerfil = fila(2) 'id del perfil del usuario
                ' nivel receives the profile name, not its id, and insertarhistorial writes it
                ' into each historial row.
                Usuario.nivel = fila(3) 'nombre del perfil del usuario
                Usuario.nombreCompleto = fila(4) 'nombre completo del usuario
                ' This is the stored, still-encrypted form; UnEncryptStr is not applied here.
                Usuario.contraseña = fila(5) 'contraseña del usuario
                Usuario.telefono = fila(6) 'telefono del usuario
                Usuario.correo = fila(7) 'correo del usuario
            Next
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites every column of one user, photo included, and returns True on success. Unlike
    ''' insertarUsuario, it also catches non-database errors such as a missing image, shows them and
    ''' returns False. The argument order differs from insertarUsuario: Text comes first and imagen
    ''' last.
    ''' </summary>
    Public Shared Function mofificarUsuario(ByVal Text, ByVal idUsuario, ByVal nombreUsuario, ByVal nombreCompleto, ByVal idPerfil, ByVal telefono, ByVal correo, ByVal contraseña, ByRef imagen)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim valor As String() = Split(Text, "\")
            Array.Reverse(valor)
            Dim ms As New System.IO.MemoryStream
            imagen.Image.Save(ms, imagen.image.RawFormat)
            Dim arr() As Byte = ms.GetBuffer()
            ' Every editable column is written, so the caller must send the current value of any
            ' field that should stay the same, the picture included.
            Dim cm As New SqlCommand("Update usuario set nombreUsuario=@nombreUsuario,nombreCompleto=@nombreCompleto,idPerfil=@idPerfil, telefono=@telefono,correo=@correo,contrasena=@contrasena,foto=@foto where idUsuario = @idUsuario", cn)
            With cm
                .Parameters.Add(New SqlParameter("@nombreUsuario", SqlDbType.VarChar)).Value = nombreUsuario
                .Parameters.Add(New SqlParameter("@nombreCompleto", SqlDbType.Text)).Value = nombreCompleto
                .Parameters.Add(New SqlParameter("@idPerfil", SqlDbType.Int)).Value = idPerfil
                .Parameters.Add(New SqlParameter("@telefono", SqlDbType.VarChar)).Value = telefono
                .Parameters.Add(New SqlParameter("@correo", SqlDbType.Text)).Value = correo
                .Parameters.Add(New SqlParameter("@contrasena", SqlDbType.VarChar)).Value = contraseña
                .Parameters.Add(New SqlParameter("@foto", SqlDbType.Image)).Value = arr
                ' idUsuario is untyped, so AddWithValue infers the SQL type from whatever value it
                ' holds.
                .Parameters.AddWithValue("@idUsuario", idUsuario)
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            If ex.ErrorCode = -2146232060 Then
                MsgBox("Este Nombre de Usuario ya existe, por favor verifique la informacion", MsgBoxStyle.Exclamation)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
            resp = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            resp = False
        Finally
            cn.Close
        End Try
        Return resp
    End Function


    ''' <summary>
    ''' Deletes one user by id. It returns True whenever the statement runs, even if no row had that
    ''' id, because the affected-row count is not checked.
    ''' </summary>
    Public Shared Function eliminarUsuario(ByVal idUsuario As Integer)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("delete from usuario where idUsuario =" & idUsuario, cn)
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As Exception
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
    ''' <summary>
    ''' Reads the permitir flag for one profile and form into the ByRef argument. When no permisos
    ''' row matches, the argument keeps the value the caller passed in, so that value works as the
    ''' default. If several rows match, the last one read wins.
    ''' </summary>
    Public Shared Sub cargarPermisos(ByVal idPerfil As Integer, ByVal idFormulario As Integer, ByRef permitir As Integer)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim cadenaSQL = "select permitir from permisos where idPerfil = " & idPerfil & " and idFormulario = " & idFormulario
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)

            For Each fila As DataRow In dt.Rows
                permitir = fila(0) 'permitir o no el formulario
            Next
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "empresa"
    ''' <summary>
    ''' Binds all departments to the combo, with idDepartamento as the value. Errors are swallowed
    ''' without any message, so a failed load leaves the combo as it was.
    ''' </summary>
    Public Shared Sub listaDepartamentos(ByRef cbDepartamentos As ComboBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select * from mdepartamento"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            cbDepartamentos.DataSource = dt
            cbDepartamentos.ValueMember = "idDepartamento"
            cbDepartamentos.DisplayMember = "nombreDepartamento"
            cn.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Binds the cities of one department, sorted by name, to the given combo; the argument named
    ''' cbDepartamentos receives the city list. Run it after the department is chosen and before
    ''' selecting a city id, such as the one CargarInfoEmpresa returns. Errors are swallowed
    ''' silently.
    ''' </summary>
    Public Shared Sub listaCiudad(ByRef cbDepartamentos As ComboBox, ByVal idDepartamento As String)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select * from mciudad where idDepartamento = @idDepartamento order by nombreCiudad"
            da = New SqlDataAdapter(cadenaSQL, cn)
            ' The department id goes as text, and & "" turns Nothing into an empty string so the
            ' parameter always has a value.
            da.SelectCommand.Parameters.AddWithValue("@idDepartamento", idDepartamento & "")
            da.Fill(dt)
            cbDepartamentos.DataSource = dt
            cbDepartamentos.ValueMember = "idCiudad"
            cbDepartamentos.DisplayMember = "nombreCiudad"
            cn.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Runs whatever SQL text the caller supplies and binds the result to the grid. Instead of
    ''' showing a message, it returns the exception text, so a non-empty result means the grid was
    ''' not refreshed and the caller decides how to report it.
    ''' </summary>
    Public Shared Function listaHistorial(ByRef dgvUsuarios As DataGridView, ByVal cadenaSQL As String)
        Dim respuesta = ""
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvUsuarios.DataSource = dt
            cn.Close()
            respuesta = ""
        Catch ex As Exception
            respuesta = ex.Message
        End Try
        Return respuesta
    End Function

    ''' <summary>
    ''' Appends one historial row with the current local time, the Usuario fields loaded by
    ''' CargarDatosUsuario and the given description. Returns True on success, or False after a
    ''' message box on any error.
    ''' </summary>
    Public Shared Function insertarhistorial(ByVal descripcion As String)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        Dim cm As SqlCommand
        cn.ConnectionString = cadenaConexion
        ' The timestamp is built by hand as day/month/year hour:minute:second without zero
        ' padding, so day 5 and minute 7 come out as 5 and 7, not 05 and 07. insertarVenta,
        ' insertarCompra and the day filters use the same day-first layout.
        Dim fecha As String = Now.Day & "/" & Now.Month & "/" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second

        Try
            cn.Open()
            ' The five values are positional, so they must follow the historial table's column
            ' order: date, user name, full name, level, description.
            cm = New SqlCommand("insert into historial values (@fecha,@nombreUsuario,@nombreCompleto,@nivel,@descripcion)", cn)
            With cm
                .Parameters.AddWithValue("@fecha", fecha)
                ' & "" turns Usuario fields that CargarDatosUsuario never filled into empty
                ' strings, so a row can still be written before any user data is loaded.
                .Parameters.AddWithValue("@nombreUsuario", Usuario.nombreUsuario & "")
                .Parameters.AddWithValue("@nombreCompleto", Usuario.nombreCompleto & "")
                .Parameters.AddWithValue("@nivel", Usuario.nivel & "")
                .Parameters.AddWithValue("@descripcion", descripcion & "")
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As Exception
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
#End Region

#Region "tipos"
    ''' <summary>
    ''' Lists every tipo with "No." and "Nombre" as headers.
    ''' </summary>
    Public Shared Sub listaTipos(ByRef dgvTipos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idTipo as 'No.',nombreTipo as 'Nombre' from tipo"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prefix filter on nombreTipo, following the same rule as FiltrarUsuarios: the text plus %, so
    ''' empty text lists every tipo.
    ''' </summary>
    Public Shared Sub FiltrarTipos(ByRef dgvTipos As DataGridView, ByVal nombreTipo As String)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idTipo as 'No.',nombreTipo as 'Nombre' from tipo where nombreTipo like @nombreTipo"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("@nombreTipo", nombreTipo & "%")
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one tipo and returns True on success. Database errors are shown only when
    ''' mostrarMensaje is exactly "Si"; any other value returns False with no message. Only
    ''' SqlException is caught.
    ''' </summary>
    Public Shared Function insertarTipo(ByVal nombreTipo As String, ByVal mostrarMensaje As String)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("insert into tipo values(@nombreTipo)", cn)
            With cm
                .Parameters.Add(New SqlParameter("@nombreTipo", SqlDbType.VarChar)).Value = nombreTipo
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            If mostrarMensaje = "Si" Then
                resp = False
                If ex.ErrorCode = -2146232060 Then
                    MsgBox("Este nombre de producto ya existe, por favor verifique la informacion", MsgBoxStyle.Exclamation)
                Else
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End If
            End If
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Renames one tipo by id. The duplicate-name ErrorCode gets its own message, and any other
    ''' SqlException shows its text.
    ''' </summary>
    Public Shared Function modificarTipo(ByVal idTipo As Integer, ByVal nombreTipo As String)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("update tipo set nombreTipo=@nombreTipo where idTipo = @idTipo", cn)
            With cm
                .Parameters.Add(New SqlParameter("@idTipo", SqlDbType.Int)).Value = idTipo
                .Parameters.Add(New SqlParameter("@nombreTipo", SqlDbType.VarChar)).Value = nombreTipo
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            If ex.ErrorCode = -2146232060 Then
                MsgBox("Este nombre de tipo ya existe, por favor verifique la informacion", MsgBoxStyle.Exclamation)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Deletes one tipo by id. Any error raised by the delete is shown and False returned, while an
    ''' id that matches nothing still gives True.
    ''' </summary>
    Public Shared Function eliminarTipo(ByVal idTipo As Integer)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("delete from Tipo where idTipo =" & idTipo, cn)
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As Exception
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
    ''' <summary>
    ''' Inserts one company with its logo and returns True on success. The argument order differs
    ''' from the column order in the statement, so callers follow this parameter list, not the
    ''' table. Only SqlException is caught, so an image failure reaches the caller.
    ''' </summary>
    Public Shared Function insertarEmpresa(ByVal nitrut, ByVal nombreEmpresa, ByVal telefono, ByVal direccion, ByVal idciudad, ByVal iddepartamento, ByVal administrador, ByVal otrotelefono, ByVal fax, ByVal movil, ByVal paginaweb, ByVal email, ByVal slogan, ByRef imagen, ByVal Text)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim valor As String() = Split(Text, "\")
            Array.Reverse(valor)
            Dim ms As New System.IO.MemoryStream
            imagen.Image.Save(ms, imagen.image.RawFormat)
            Dim arr() As Byte = ms.GetBuffer()
            ' Thirteen positional values follow the id column. CargarInfoEmpresa and
            ' ObtenerInfoEmpresa read them back at positions 1 to 12, where 8 and 9 are the city
            ' and department ids, and the photo comes last.
            Dim cm As New SqlCommand("insert into empresa values(@nitRut,@nombreEmpresa,@Direccion,@telefono,@otroTelefono,@Fax,@Movil,@idCiudad,@idDepartamento,@paginaWeb,@email,@slogan,@foto)", cn)
            With cm
                .Parameters.Add(New SqlParameter("@nitRut", SqlDbType.VarChar)).Value = nitrut
                .Parameters.Add(New SqlParameter("@nombreEmpresa", SqlDbType.VarChar)).Value = nombreEmpresa
                .Parameters.Add(New SqlParameter("@Direccion", SqlDbType.Text)).Value = direccion
                .Parameters.Add(New SqlParameter("@telefono", SqlDbType.VarChar)).Value = telefono
                .Parameters.Add(New SqlParameter("@otroTelefono", SqlDbType.VarChar)).Value = otrotelefono
                .Parameters.Add(New SqlParameter("@fax", SqlDbType.VarChar)).Value = fax
                .Parameters.Add(New SqlParameter("@movil", SqlDbType.VarChar)).Value = movil
                ' The city and department ids are sent as fixed-length text here, while
                ' obtenerCiudad and obtenerDepartamento take them as integers.
                .Parameters.Add(New SqlParameter("@idCiudad", SqlDbType.Char)).Value = idciudad
                .Parameters.Add(New SqlParameter("@idDepartamento", SqlDbType.Char)).Value = iddepartamento
                .Parameters.Add(New SqlParameter("@paginaWeb", SqlDbType.Text)).Value = paginaweb
                .Parameters.Add(New SqlParameter("@email", SqlDbType.Text)).Value = email
                .Parameters.Add(New SqlParameter("@slogan", SqlDbType.Text)).Value = slogan
                .Parameters.Add(New SqlParameter("@foto", SqlDbType.Image)).Value = arr
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Lists company ids and names. The grid is passed ByVal, which is enough because only its
    ''' properties are changed.
    ''' </summary>
    Public Shared Sub listarEmpresas(ByVal dgvempresas As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idEmpresa as 'No.',nombreEmpresa as 'Nombre' from empresa"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvempresas.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as verificarUsuario, for empresa. Because the variable is Object,
    ''' the result is the boxed Integer count on success and the string "0" on failure.
    ''' </summary>
    Public Shared Function verificarEmpresa()
        Dim cantidad As Object = "0"
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim cm As New SqlCommand
            cm.Connection = cn
            cm.CommandText = "select count(*) from empresa"
            cantidad = cm.ExecuteScalar
            cn.Close()
        Catch ex As Exception
            cantidad = "0"
        End Try
        Return cantidad
    End Function
    ''' <summary>
    ''' Loads a company into the form without the four phone columns, positions 4 to 7. ciudad is a
    ''' ByRef String and receives the raw city id. The caller can then fill cities for the
    ''' department in column 9 with listaCiudad and select that id. departamento must already be
    ''' bound by listaDepartamentos.
    ''' </summary>
    Public Shared Sub CargarInfoEmpresaPrincipal(ByVal idEmpresa As Integer, ByRef nitRut As TextBox, _
                                     ByRef nombreEmpresa As TextBox, ByRef direccion As TextBox, _
                                     ByRef ciudad As String, ByRef departamento As ComboBox, _
                                     ByRef paginaWeb As TextBox, ByRef email As TextBox, ByRef slogan As TextBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim cadenaSQL = "select * from empresa where idEmpresa = " & idEmpresa
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)

            For Each fila As DataRow In dt.Rows
                nitRut.Text = fila(1)
                nombreEmpresa.Text = fila(2)
                direccion.Text = fila(3)
                ' Column 8 is the city id, returned as a value because the city combo can only be
                ' filled once the department is known.
                ciudad = fila(8)
                departamento.SelectedValue = fila(9)
                paginaWeb.Text = fila(10)
                email.Text = fila(11)
                slogan.Text = fila(12)
            Next
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Full version of CargarInfoEmpresaPrincipal that also fills the phone, second phone, fax and
    ''' mobile boxes from columns 4 to 7. For an unknown id every control and ciudad stay unchanged.
    ''' </summary>
    Public Shared Sub CargarInfoEmpresa(ByVal idEmpresa As Integer, ByRef nitRut As TextBox, _
                                    ByRef nombreEmpresa As TextBox, ByRef direccion As TextBox, _
                                    ByRef telefono As TextBox, ByRef otroTelefono As TextBox, ByRef fax As TextBox, ByRef celular As TextBox, _
                                    ByRef ciudad As String, ByRef departamento As ComboBox, _
                                    ByRef paginaWeb As TextBox, ByRef email As TextBox, ByRef slogan As TextBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim cadenaSQL = "select * from empresa where idEmpresa = " & idEmpresa
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)

            For Each fila As DataRow In dt.Rows
                nitRut.Text = fila(1)
                nombreEmpresa.Text = fila(2)
                direccion.Text = fila(3)
                telefono.Text = fila(4)
                otroTelefono.Text = fila(5)
                fax.Text = fila(6)
                celular.Text = fila(7)
                ciudad = fila(8)
                departamento.SelectedValue = fila(9)
                paginaWeb.Text = fila(10)
                email.Text = fila(11)
                slogan.Text = fila(12)
            Next
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes one company by id. Any error is shown and False returned, while an id that matches
    ''' nothing still gives True.
    ''' </summary>
    Public Shared Function eliminarEmpresa(ByVal idEmpresa As Integer)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("delete from Empresa where idEmpresa =" & idEmpresa, cn)
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As Exception
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
    ''' <summary>
    ''' Returns the stored logo bytes of one company, or Nothing for an unknown id. Errors are not
    ''' caught here.
    ''' </summary>
    Public Shared Function ExtraerImagenEmpresa(ByVal idEmpresa As Integer) As Byte()
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "Select foto From Empresa Where idEmpresa = " & idEmpresa
        ExtraerImagenEmpresa = cm.ExecuteScalar
        cn.Close()
    End Function
    ''' <summary>
    ''' Rewrites every column of one company, logo included, by idEmpresa, and returns True on
    ''' success. It takes insertarEmpresa's arguments in the same order with idEmpresa appended.
    ''' Unlike the insert, it also catches non-database errors such as a missing image.
    ''' </summary>
    Public Shared Function mofificarEmpresa(ByVal nitrut, ByVal nombreEmpresa, ByVal telefono, ByVal direccion, ByVal idciudad, ByVal iddepartamento, ByVal administrador, ByVal otrotelefono, ByVal fax, ByVal movil, ByVal paginaweb, ByVal email, ByVal slogan, ByRef imagen, ByVal Text, ByVal idEmpresa)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim valor As String() = Split(Text, "\")
            Array.Reverse(valor)
            Dim ms As New System.IO.MemoryStream
            imagen.Image.Save(ms, imagen.image.RawFormat)
            Dim arr() As Byte = ms.GetBuffer()
            ' Columns are named explicitly, so unlike the insert this statement does not depend on
            ' the table's column order.
            Dim cm As New SqlCommand("Update empresa set nitRut=@nitRut,nombreEmpresa=@nombreEmpresa,Direccion=@direccion,telefono=@telefono,otroTelefono=@otroTelefono,fax=@fax,movil=@movil,idCiudad=@idciudad, idDepartamento=@idDepartamento,paginaWeb=@PaginaWeb,email=@email,Slogan=@Slogan,foto=@foto where idEmpresa = @idEmpresa", cn)
            With cm
                .Parameters.Add(New SqlParameter("@nitRut", SqlDbType.VarChar)).Value = nitrut
                .Parameters.Add(New SqlParameter("@nombreEmpresa", SqlDbType.VarChar)).Value = nombreEmpresa
                .Parameters.Add(New SqlParameter("@Direccion", SqlDbType.Text)).Value = direccion
                .Parameters.Add(New SqlParameter("@telefono", SqlDbType.VarChar)).Value = telefono
                .Parameters.Add(New SqlParameter("@otroTelefono", SqlDbType.VarChar)).Value = otrotelefono
                .Parameters.Add(New SqlParameter("@fax", SqlDbType.VarChar)).Value = fax
                .Parameters.Add(New SqlParameter("@movil", SqlDbType.VarChar)).Value = movil
                .Parameters.Add(New SqlParameter("@idCiudad", SqlDbType.Char)).Value = idciudad
                .Parameters.Add(New SqlParameter("@idDepartamento", SqlDbType.Char)).Value = iddepartamento
                .Parameters.Add(New SqlParameter("@paginaWeb", SqlDbType.Text)).Value = paginaweb
                .Parameters.Add(New SqlParameter("@email", SqlDbType.Text)).Value = email
                .Parameters.Add(New SqlParameter("@slogan", SqlDbType.Text)).Value = slogan
                .Parameters.Add(New SqlParameter("@foto", SqlDbType.Image)).Value = arr
                .Parameters.AddWithValue("@idEmpresa", idEmpresa)
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            resp = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            resp = False
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
    ''' <summary>
    ''' Turns a department id into its name, or Nothing when none matches. Errors go to the caller.
    ''' </summary>
    Public Shared Function obtenerDepartamento(ByVal idDepartamento As Integer)
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select nombreDepartamento from mdepartamento where idDepartamento = " & idDepartamento
        Dim resultado As String = cm.ExecuteScalar
        cn.Close()
        Return resultado
    End Function
    ''' <summary>
    ''' A city must match both ids, so a city id paired with the wrong department returns Nothing.
    ''' Errors go to the caller.
    ''' </summary>
    Public Shared Function obtenerCiudad(ByVal idCiudad As Integer, ByVal idDepartamento As Integer)
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select nombreCiudad from mCiudad where idCiudad = " & idCiudad & " and idDepartamento = " & idDepartamento
        Dim resultado As String = cm.ExecuteScalar
        cn.Close()
        Return resultado
    End Function
    ''' <summary>
    ''' Copies one company row into this class's Shared company fields, translating the city and
    ''' department ids into names along the way. For an unknown id the fields keep their earlier
    ''' values.
    ''' </summary>
    Public Shared Sub ObtenerInfoEmpresa(ByVal idEmpresa)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim cadenaSQL = "select * from empresa where idEmpresa = @idEmpresa"
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("@idEmpresa", idEmpresa)
            da.Fill(dt)

            For Each fila As DataRow In dt.Rows
                nitrut = fila(1)
                nombreempresa = fila(2)
                direccion = fila(3)
                telefono = fila(4)
                otrotelefono = fila(5)
                fax = fila(6)
                celular = fila(7)
                ' obtenerCiudad and obtenerDepartamento each open a second connection while cn is
                ' still open, and columns 8 and 9 are converted to Integer for those calls.
                ciudad = obtenerCiudad(fila(8), fila(9))
                departamento = obtenerDepartamento(fila(9))
                paginaweb = fila(10)
                email = fila(11)
                slogan = fila(12)
            Next
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "producto"
    ''' <summary>
    ''' Lists the products of every company under long readable headers, joined to tipo,
    ''' presentacion and ubicacion. A product missing any of those three links is left out by the
    ''' inner joins.
    ''' </summary>
    Public Shared Sub listaProductosExcel(ByRef dgvProductos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idProducto as 'No', codProducto as 'Codigo de Barras',nombreProducto as 'Nombre del Producto',tipo.nombreTipo as 'Tipo',producto.cantidad  as 'Cantidad',producto.descripcion as 'Descripcion',presentacion.nombrePresentacion as 'Presentacion',ubicacion.nombreUbicacion as 'Ubicacion' from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion  on producto.idUbicacion=ubicacion.idubicacion"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvProductos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists only the products of Usuario.idEmpresa, so that field must be set first; otherwise the
    ''' filter uses whatever value it holds.
    ''' </summary>
    Public Shared Sub listaProductos(ByRef dgvProductos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idProducto as 'No.', codProducto as 'Cod. Barras',nombreProducto as 'Nombre',presentacion.nombrePresentacion as 'Presentacion',tipo.nombreTipo as 'Tipo',ubicacion.nombreUbicacion as 'Ubicacion', producto.cantidad  as 'Cantidad' from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion where idEmpresa = " & Usuario.idEmpresa
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvProductos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' filtro chooses which column is matched by prefix: "Nombre", "Presentacion", "Tipo" or
    ''' "Ubicacion". Any other value leaves the SQL text empty, so the adapter fails and the error
    ''' appears as a message box.
    ''' </summary>
    Public Shared Sub FiltrarProductos(ByRef dgvProductos As DataGridView, ByVal filtro As String, ByVal texto As String)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim cadenaSQL As String = ""
            If filtro = "Nombre" Then
                cadenaSQL = "select idProducto as 'No.', codProducto as 'Cod. Barras',nombreProducto as 'Nombre',presentacion.nombrePresentacion as 'Presentacion',tipo.nombreTipo as 'Tipo',ubicacion.nombreUbicacion as 'Ubicacion', producto.cantidad  as 'Cantidad' from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion where nombreProducto like @texto and  idEmpresa = " & Usuario.idEmpresa

            ElseIf filtro = "Presentacion" Then
                cadenaSQL = "select idProducto as 'No.', codProducto as 'Cod. Barras',nombreProducto as 'Nombre',presentacion.nombrePresentacion as 'Presentacion',tipo.nombreTipo as 'Tipo', ubicacion.nombreUbicacion as 'Ubicacion', producto.cantidad  as 'Cantidad' from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo  inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion where presentacion.nombrePresentacion like @texto and  idEmpresa = " & Usuario.idEmpresa
            ElseIf filtro = "Tipo" Then
                cadenaSQL = "select idProducto as 'No.', codProducto as 'Cod. Barras',nombreProducto as 'Nombre',presentacion.nombrePresentacion as 'Presentacion',tipo.nombreTipo as 'Tipo',ubicacion.nombreUbicacion as 'Ubicacion', producto.cantidad  as 'Cantidad' from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo  inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion where tipo.nombreTipo like @texto and  idEmpresa = " & Usuario.idEmpresa
            ElseIf filtro = "Ubicacion" Then
                cadenaSQL = "select idProducto as 'No.',codProducto as 'Cod. Barras', nombreProducto as 'Nombre',presentacion.nombrePresentacion as 'Presentacion',tipo.nombreTipo as 'Tipo',ubicacion.nombreUbicacion as 'Ubicacion', producto.cantidad  as 'Cantidad' from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo  inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion where ubicacion.nombreUbicacion like @texto and  idEmpresa = " & Usuario.idEmpresa
            End If
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            da = New SqlDataAdapter(cadenaSQL, cn)
            ' Every branch names its parameter @texto, so one value serves them all; "ca" becomes
            ' "ca%".
            da.SelectCommand.Parameters.AddWithValue("@texto", texto & "%")
            da.Fill(dt)
            dgvProductos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Binds every tipo to a combo, returning idTipo as SelectedValue. CargarInfoProducto needs
    ''' this binding before it selects a product's type.
    ''' </summary>
    Public Shared Sub listarTipos(ByRef cbTipos As ComboBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select * from tipo"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            cbTipos.DataSource = dt
            cbTipos.ValueMember = "idTipo"
            cbTipos.DisplayMember = "nombreTipo"
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Binds the products of all companies, unlike listarArticulos, which keeps only
    ''' Usuario.idEmpresa.
    ''' </summary>
    Public Shared Sub listarproductosComboBox(ByRef cbProductos As ComboBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select * from producto"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            cbProductos.DataSource = dt
            cbProductos.ValueMember = "idProducto"
            cbProductos.DisplayMember = "nombreProducto"
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Binds every presentation; the argument named cbTipos receives the presentacion list, with
    ''' idPresentacion as the value.
    ''' </summary>
    Public Shared Sub listarPresentaciones(ByRef cbTipos As ComboBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select * from presentacion"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            cbTipos.DataSource = dt
            cbTipos.ValueMember = "idPresentacion"
            cbTipos.DisplayMember = "nombrePresentacion"
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Binds every location, with idUbicacion as the value, so CargarInfoProducto can select a
    ''' product's location.
    ''' </summary>
    Public Shared Sub listarUbicaciones(ByRef cbUbicaciones As ComboBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select * from ubicacion"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            cbUbicaciones.DataSource = dt
            cbUbicaciones.ValueMember = "idUbicacion"
            cbUbicaciones.DisplayMember = "nombreUbicacion"
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one product for the given company and returns True on success. The positional values
    ''' must follow the producto column order after its id: code, name, type, quantity, description,
    ''' presentation, photo, location, company. CargarInfoProducto reads these back at positions 1
    ''' to 8. Only SqlException is caught.
    ''' </summary>
    Public Shared Function insertarProducto(ByVal codProducto, ByVal nombreProducto, ByVal idTipo, ByVal cantidad, ByVal descripcion, ByVal idPresentacion, ByRef imagen, ByVal Text, ByVal idUbicacion, ByVal idEmpresa)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim valor As String() = Split(Text, "\")
            Array.Reverse(valor)
            Dim ms As New System.IO.MemoryStream
            imagen.Image.Save(ms, imagen.image.RawFormat)
            Dim arr() As Byte = ms.GetBuffer()
            Dim cm As New SqlCommand("insert into Producto values(@codProducto,@nombreProducto,@idTipo,@cantidad,@descripcion,@idPresentacion,@foto,@idUbicacion,@idEmpresa)", cn)
            With cm
                .Parameters.Add(New SqlParameter("@codProducto", SqlDbType.VarChar)).Value = codProducto
                .Parameters.Add(New SqlParameter("@nombreProducto", SqlDbType.Text)).Value = nombreProducto
                .Parameters.Add(New SqlParameter("@idTipo", SqlDbType.Int)).Value = idTipo
                .Parameters.Add(New SqlParameter("@cantidad", SqlDbType.VarChar)).Value = cantidad
                .Parameters.Add(New SqlParameter("@descripcion", SqlDbType.Text)).Value = descripcion
                .Parameters.Add(New SqlParameter("@idPresentacion", SqlDbType.VarChar)).Value = idPresentacion
                .Parameters.Add(New SqlParameter("@foto", SqlDbType.Image)).Value = arr
                .Parameters.Add(New SqlParameter("@idUbicacion", SqlDbType.Int)).Value = idUbicacion
                .Parameters.Add(New SqlParameter("@idEmpresa", SqlDbType.Int)).Value = idEmpresa
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Rewrites one product's fields, photo included. idEmpresa is not part of the update, so a
    ''' product stays with the company it was created for.
    ''' </summary>
    Public Shared Function modificarProducto(ByVal idProducto, ByVal codProducto, ByVal nombreProducto, ByVal idTipo, ByVal cantidad, ByVal descripcion, ByVal idPresentacion, ByRef imagen, ByVal Text, ByVal idUbicacion)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim valor As String() = Split(Text, "\")
            Array.Reverse(valor)
            Dim ms As New System.IO.MemoryStream
            imagen.Image.Save(ms, imagen.image.RawFormat)
            Dim arr() As Byte = ms.GetBuffer()
            Dim cm As New SqlCommand("Update producto set codProducto=@codProducto,nombreProducto=@nombreProducto,idTipo=@idTipo,cantidad=@cantidad,descripcion=@descripcion,idPresentacion=@idPresentacion,foto=@foto,idUbicacion = @idUbicacion where idProducto=@idProducto", cn)
            With cm
                .Parameters.Add(New SqlParameter("@idProducto", SqlDbType.Int)).Value = idProducto
                .Parameters.Add(New SqlParameter("@codProducto", SqlDbType.VarChar)).Value = codProducto
                .Parameters.Add(New SqlParameter("@nombreProducto", SqlDbType.Text)).Value = nombreProducto
                .Parameters.Add(New SqlParameter("@idTipo", SqlDbType.Int)).Value = idTipo
                .Parameters.Add(New SqlParameter("@cantidad", SqlDbType.VarChar)).Value = cantidad
                .Parameters.Add(New SqlParameter("@descripcion", SqlDbType.Text)).Value = descripcion
                .Parameters.Add(New SqlParameter("@idPresentacion", SqlDbType.VarChar)).Value = idPresentacion
                .Parameters.Add(New SqlParameter("@foto", SqlDbType.Image)).Value = arr
                .Parameters.Add(New SqlParameter("@idUbicacion", SqlDbType.Int)).Value = idUbicacion
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
    ''' <summary>
    ''' Returns one product's photo bytes; the parameter named idUsuario is matched against
    ''' idProducto.
    ''' </summary>
    Public Shared Function ExtraerImagenProducto(ByVal idUsuario As Integer) As Byte()
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "Select foto From Producto Where idProducto = " & idUsuario
        ExtraerImagenProducto = cm.ExecuteScalar
        cn.Close()
    End Function

    ''' <summary>
    ''' Fills the product form by column position. The three combos must already be bound by
    ''' listarTipos, listarPresentaciones and listarUbicaciones, so that SelectedValue finds the
    ''' ids. Column 7, the photo, is skipped here. Errors are swallowed without a message.
    ''' </summary>
    Public Shared Sub CargarInfoProducto(ByVal idProducto As Integer, ByRef codProducto As TextBox, ByRef nombre As TextBox, _
                                         ByRef tipo As ComboBox, ByRef cantidad As TextBox, ByRef descripcion As TextBox, _
                                         ByRef presentacion As ComboBox, ByRef ubicacion As ComboBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim cadenaSQL = "select * from Producto where idProducto = " & idProducto
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)

            For Each fila As DataRow In dt.Rows
                codProducto.Text = fila(1)
                nombre.Text = fila(2)
                tipo.SelectedValue = fila(3)
                cantidad.Text = fila(4)
                descripcion.Text = fila(5)
                presentacion.SelectedValue = fila(6)
                ubicacion.SelectedValue = fila(8)
            Next
            cn.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Deletes one product by id and shows any error. An id that matches nothing still returns
    ''' True.
    ''' </summary>
    Public Shared Function eliminarProducto(ByVal idProducto As Integer)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("delete from Producto where idProducto =" & idProducto, cn)
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As Exception
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
    ''' <summary>
    ''' Reads one product's stored quantity and returns it as text, or Nothing for an unknown id. It
    ''' opens its own connection. insertarVenta and insertarCompra use it to compute the new stock.
    ''' </summary>
    Public Shared Function cantidadProductoActual(ByVal idProducto As Integer)
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select cantidad from producto where idProducto=" & idProducto
        Dim resultado As String = cm.ExecuteScalar
        cn.Close()
        Return resultado
    End Function
    ''' <summary>
    ''' Counts products across all companies, returned as text. Errors go to the caller.
    ''' </summary>
    Public Shared Function cantidadtotalProductos()
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select count(*) from producto"
        Dim resultado As String = cm.ExecuteScalar
        cn.Close()
        Return resultado
    End Function
    ''' <summary>
    ''' Latest venta date as text. &amp; "" turns the null MAX of an empty table into an empty
    ''' string, so the caller always receives a String; the other three date lookups follow the same
    ''' rule.
    ''' </summary>
    Public Shared Function fechaMaxima()
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select max(fechaVenta) from venta"
        Dim resultado As String = cm.ExecuteScalar & ""
        cn.Close()
        Return resultado
    End Function
    ''' <summary>
    ''' Earliest venta date, or an empty string when venta has no rows.
    ''' </summary>
    Public Shared Function fechaMinima()
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select min(fechaVenta) from venta"
        Dim resultado As String = cm.ExecuteScalar & ""
        cn.Close()
        Return resultado
    End Function

    ''' <summary>
    ''' Latest compra date, or an empty string when compra has no rows.
    ''' </summary>
    Public Shared Function fechaMaximaCompra()
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select max(fechaCompra) from compra"
        Dim resultado As String = cm.ExecuteScalar & ""
        cn.Close()
        Return resultado
    End Function
    ''' <summary>
    ''' Earliest compra date, or an empty string when compra has no rows.
    ''' </summary>
    Public Shared Function fechaMinimaCompra()
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select min(fechaCompra) from compra"
        Dim resultado As String = cm.ExecuteScalar & ""
        cn.Close()
        Return resultado
    End Function

    ''' <summary>
    ''' Ranks the current company's products by the total quantity in their venta rows and keeps the
    ''' top five, highest first. The grid shows idProducto, which nombreProducto can turn into a
    ''' name. When several products tie for fifth place, TOP 5 keeps only some of them, chosen by
    ''' the server.
    ''' </summary>
    Public Shared Sub ArticulosMasEntradas(ByRef dgvProductos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select top 5 venta.idProducto,sum(venta.cantidad) as 'Cantidad' from venta where idEmpresa = " & Usuario.idEmpresa & " group by venta.idProducto order by sum(venta.cantidad) desc "
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvProductos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same top-five ranking, built from compra rows instead of venta.
    ''' </summary>
    Public Shared Sub ArticulosMasSalidas(ByRef dgvProductos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select top 5 compra.idProducto,sum(compra.cantidad) as 'Cantidad' from compra where idEmpresa = " & Usuario.idEmpresa & " group by compra.idProducto order by sum(compra.cantidad) desc "
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvProductos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Name of one product by id, or Nothing for an unknown id.
    ''' </summary>
    Public Shared Function nombreProducto(ByRef idArticulo As Integer)
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select nombreProducto from producto where idProducto = " & idArticulo
        Dim resultado As String = cm.ExecuteScalar
        cn.Close()
        Return resultado
    End Function
    ''' <summary>
    ''' Lists the current company's products whose stock is exactly 0; a negative quantity does not
    ''' match.
    ''' </summary>
    Public Shared Sub ArticulosSin(ByRef dgvProductos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idProducto as 'No.',nombreProducto as 'Nombre',cantidad as 'Cantidad' from producto where cantidad=0 and idEmpresa=" & Usuario.idEmpresa
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvProductos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Shared Function ObtenerIDColumna(ByVal columnaid As String, ByVal columnaNombre As String, ByVal tabla As String, ByVal nombre As String)
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select " & columnaid & " from " & tabla & " where " & columnaNombre & " like @nombre"
        cm.Parameters.AddWithValue("@nombre", nombre & "")
        Dim resultado As String = cm.ExecuteScalar
        cn.Close()
        Return resultado
    End Function
#End Region

#Region "Venta"
    ''' <summary>
    ''' Totals venta quantities per year and month for the current company. There is no ORDER BY, so
    ''' row order is whatever the server returns.
    ''' </summary>
    Public Shared Sub salidasMes(ByRef dgvTipos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "SELECT YEAR(FechaVenta) as Año,datepart(mm,FechaVenta)AS Mes, sum(Cantidad)AS Total FROM venta where venta.idEmpresa = " & Usuario.idEmpresa & "GROUP BY YEAR(FechaVenta),datepart(mm,Fechaventa) "
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same monthly totals, built from compra rows.
    ''' </summary>
    Public Shared Sub EntradasMes(ByRef dgvTipos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "SELECT YEAR(FechaCompra) as Año,datepart(mm,FechaCompra)AS Mes, sum(Cantidad)AS Total FROM compra where compra.idEmpresa = " & Usuario.idEmpresa & "GROUP BY YEAR(FechaCompra),datepart(mm,FechaCompra) "
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the current company's products to a combo, ordered by id, with idProducto as the
    ''' value.
    ''' </summary>
    Public Shared Sub listarArticulos(ByRef cbTipos As ComboBox)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select * from producto where idEmpresa= " & Usuario.idEmpresa & " order by idProducto asc"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            cbTipos.DataSource = dt
            cbTipos.ValueMember = "idProducto"
            cbTipos.DisplayMember = "nombreProducto"
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists every presentation with "No." and "Nombre" headers.
    ''' </summary>
    Public Shared Sub listaPresentaciones(ByRef dgvTipos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idPresentacion as 'No.',nombrePresentacion as 'Nombre' from Presentacion"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prefix filter on nombrePresentacion, the text plus %. The name comes first and the grid
    ''' second, the reverse of FiltrarTipos.
    ''' </summary>
    Public Shared Sub FiltrarPresentaciones(ByVal nombre As String, ByRef dgvTipos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idPresentacion as 'No.',nombrePresentacion as 'Nombre' from Presentacion where nombrePresentacion like @nombre"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("@nombre", nombre & "%")
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same contract as insertarTipo: database errors are shown only when mostrarMensaje is "Si",
    ''' and False is returned either way.
    ''' </summary>
    Public Shared Function insertarPresentacion(ByVal nombrePresentacion As String, ByVal mostrarMensaje As String)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("insert into Presentacion values (@nombrePresentacion)", cn)
            With cm
                .Parameters.Add(New SqlParameter("@nombrePresentacion", SqlDbType.VarChar)).Value = nombrePresentacion
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            If mostrarMensaje = "Si" Then
                resp = False
                If ex.ErrorCode = -2146232060 Then
                    MsgBox("Este nombre de presentacion ya existe, por favor verifique la informacion", MsgBoxStyle.Exclamation)
                Else
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End If
            Else
            End If
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Renames one presentation by id, with the same duplicate-name ErrorCode handling as
    ''' modificarTipo.
    ''' </summary>
    Public Shared Function modificarPresentacion(ByVal idPresentacion As Integer, ByVal nombrePresentacion As String)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("update presentacion set nombrePresentacion=@nombrePresentacion where idPresentacion = @idPresentacion", cn)
            With cm
                .Parameters.Add(New SqlParameter("@idPresentacion", SqlDbType.Int)).Value = idPresentacion
                .Parameters.Add(New SqlParameter("@nombrePresentacion", SqlDbType.VarChar)).Value = nombrePresentacion
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            If ex.ErrorCode = -2146232060 Then
                MsgBox("Este nombre de presentacion ya existe, por favor verifique la informacion", MsgBoxStyle.Exclamation)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End If
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Deletes one presentation by id and shows any error. An id that matches nothing still returns
    ''' True.
    ''' </summary>
    Public Shared Function eliminarPresentacion(ByVal idPresentacion As Integer)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("delete from Presentacion where idPresentacion =" & idPresentacion, cn)
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As Exception
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Records stock leaving and lowers the product's quantity. It first inserts a venta row with
    ''' the current time and company, then sets the quantity to the stored value minus Cantidad.
    ''' Example: stock 10 and Cantidad 3 leave 7. The two statements share no transaction, so if the
    ''' update fails the venta row remains.
    ''' </summary>
    Public Shared Function insertarVenta(ByVal idProducto As Integer, ByVal Cantidad As Integer)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Dim cm As SqlCommand
        Dim cantidadActual As Integer
        Dim cm2 As SqlCommand
        Dim fecha As String = Now.Day & "/" & Now.Month & "/" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second
        Try
            cn.Open()
            ' The date string and company id are written into the SQL text, while product and
            ' quantity go as parameters. fecha uses the same unpadded day-first layout as
            ' insertarhistorial.
            cm = New SqlCommand("insert into venta values ('" & fecha & "',@idProducto,@cantidad," & Usuario.idEmpresa & ")", cn)
            With cm
                .Parameters.Add(New SqlParameter("@idProducto", SqlDbType.Int)).Value = idProducto
                .Parameters.Add(New SqlParameter("@cantidad", SqlDbType.Int)).Value = Cantidad
            End With
            cm.ExecuteNonQuery()
            ' The stock is read after the insert through a separate connection, and its text is
            ' converted back to Integer for the subtraction.
            cantidadActual = cantidadProductoActual(idProducto) - Cantidad
            cm2 = New SqlCommand("update producto set cantidad=@cantidad where idProducto=@idProducto", cn)
            With cm2
                .Parameters.Add(New SqlParameter("@idProducto", SqlDbType.Int)).Value = idProducto
                .Parameters.Add(New SqlParameter("@cantidad", SqlDbType.Int)).Value = cantidadActual
            End With
            cm2.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
    ''' <summary>
    ''' Lists the current company's venta rows with product id, name, date and quantity.
    ''' </summary>
    Public Shared Sub listaVentas(ByRef dgvTipos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select producto.idProducto as 'No.',producto.nombreProducto as 'Articulo',fechaVenta as 'Fecha Salida',venta.cantidad as 'Cantidad'from venta inner join producto on venta.idProducto=producto.idProducto where venta.idEmpresa = " & Usuario.idEmpresa
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The arguments are untyped. With filtro "Articulo", nombre is text matched as a prefix of the
    ''' product name. With any other filtro, nombre must be a Date, and the query covers that whole
    ''' day from 00:00:00 to 23:59:59.
    ''' </summary>
    Public Shared Sub filtraVentas(ByRef dgvTipos, ByVal filtro, ByVal nombre)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select producto.idProducto as 'No.',producto.nombreProducto as 'Articulo',fechaVenta as 'Fecha Salida',venta.cantidad as 'Cantidad'from venta inner join producto on venta.idProducto=producto.idProducto "
            If filtro = "Articulo" Then
                cadenaSQL &= "where producto.nombreProducto like @nombre and venta.idEmpresa = " & Usuario.idEmpresa
            Else
                ' Example: day 5 of month 3 gives "5/3/<year> 00:00:00" and "5/3/<year> 23:59:59",
                ' the same unpadded layout insertarVenta writes.
                Dim desde = nombre.Day & "/" & nombre.Month & "/" & nombre.Year & " 00:00:00"
                Dim hasta = nombre.Day & "/" & nombre.Month & "/" & nombre.Year & " 23:59:59"
                cadenaSQL &= "where fechaVenta >= '" & desde & "' and fechaVenta  <= '" & hasta & "' and venta.idEmpresa = " & Usuario.idEmpresa
            End If

            da = New SqlDataAdapter(cadenaSQL, cn)
            ' @nombre is added in both branches; in the date branch the SQL text never uses it.
            da.SelectCommand.Parameters.AddWithValue("@nombre", nombre & "%")
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Compra"

    ''' <summary>
    ''' Mirror of insertarVenta for incoming stock. It inserts a compra row, then sets the quantity
    ''' to the stored value plus Cantidad, so stock 7 with Cantidad 5 becomes 12. The two statements
    ''' share no transaction, so a failed update leaves the compra row in place.
    ''' </summary>
    Public Shared Function insertarCompra(ByVal idProducto As Integer, ByVal Cantidad As Integer)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Dim cm As SqlCommand
        Dim cantidadActual As Integer
        Dim cm2 As SqlCommand
        Dim fecha As String = Now.Day & "/" & Now.Month & "/" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second
        Try
            cn.Open()
            cm = New SqlCommand("insert into compra values ('" & fecha & "',@idProducto,@cantidad," & Usuario.idEmpresa & ")", cn)
            With cm
                .Parameters.Add(New SqlParameter("@idProducto", SqlDbType.Int)).Value = idProducto
                .Parameters.Add(New SqlParameter("@cantidad", SqlDbType.Int)).Value = Cantidad
            End With
            cm.ExecuteNonQuery()
            cantidadActual = cantidadProductoActual(idProducto) + Cantidad
            cm2 = New SqlCommand("update producto set cantidad=@cantidad where idProducto=@idProducto", cn)
            With cm2
                .Parameters.Add(New SqlParameter("@idProducto", SqlDbType.Int)).Value = idProducto
                .Parameters.Add(New SqlParameter("@cantidad", SqlDbType.Int)).Value = cantidadActual
            End With
            cm2.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Lists the current company's compra rows with product id, name, date and quantity.
    ''' </summary>
    Public Shared Sub listaCompras(ByRef dgvTipos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select producto.idProducto as 'No.',producto.nombreProducto as 'Articulo',fechaCompra as 'Fecha de Entrada',compra.cantidad as 'Cantidad' from compra inner join producto on compra.idProducto=producto.idProducto where compra.idEmpresa = " & Usuario.idEmpresa
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same two modes as filtraVentas, applied to compra: a prefix match on the product name for
    ''' "Articulo", otherwise one whole day taken from the Date in nombre.
    ''' </summary>
    Public Shared Sub filtraCompras(ByRef dgvTipos, ByVal filtro, ByVal nombre)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select producto.idProducto as 'No.',producto.nombreProducto as 'Articulo',fechaCompra as 'Fecha Entrada',compra.cantidad as 'Cantidad' from compra inner join producto on compra.idProducto=producto.idProducto "
            If filtro = "Articulo" Then
                cadenaSQL &= "where producto.nombreProducto like @nombre and  compra.idEmpresa = " & Usuario.idEmpresa
            Else
                Dim desde = nombre.Day & "/" & nombre.Month & "/" & nombre.Year & " 00:00:00"
                Dim hasta = nombre.Day & "/" & nombre.Month & "/" & nombre.Year & " 23:59:59"
                cadenaSQL &= "where fechaCompra >= '" & desde & "' and fechaCompra  <= '" & hasta & "' and  compra.idEmpresa = " & Usuario.idEmpresa
            End If

            da = New SqlDataAdapter(cadenaSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("@nombre", nombre & "%")
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Ubicacion"
    ''' <summary>
    ''' Lists every location with "No." and "Nombre" headers.
    ''' </summary>
    Public Shared Sub listaUbicaciones(ByRef dgvTipos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idUbicacion as 'No.',nombreUbicacion as 'Nombre' from Ubicacion"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prefix filter on nombreUbicacion; the argument named nombreTipo carries the location text.
    ''' </summary>
    Public Shared Sub FiltrarUbicaciones(ByRef dgvTipos As DataGridView, ByVal nombreTipo As String)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select idUbicacion as 'No.',nombreUbicacion as 'Nombre' from Ubicacion where nombreUbicacion like @nombreUbicacion"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("@nombreUbicacion", nombreTipo & "%")
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one location and returns True on success. Every SqlException is shown with its own
    ''' text, with no separate duplicate-name message.
    ''' </summary>
    Public Shared Function insertarUbicacion(ByVal nombreUbicacion As String)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("insert into Ubicacion values (@nombreUbicacion)", cn)
            With cm
                .Parameters.Add(New SqlParameter("@nombreUbicacion", SqlDbType.VarChar)).Value = nombreUbicacion
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Renames one location by id, showing any SqlException and returning False.
    ''' </summary>
    Public Shared Function modificarUbicacion(ByVal idUbicacion As Integer, ByVal nombreUbicacion As String)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("update ubicacion set nombreubicacion=@nombreUbicacion where idUbicacion = @idUbicacion", cn)
            With cm
                .Parameters.Add(New SqlParameter("@idUbicacion", SqlDbType.Int)).Value = idUbicacion
                .Parameters.Add(New SqlParameter("@nombreUbicacion", SqlDbType.VarChar)).Value = nombreUbicacion
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
    ''' <summary>
    ''' Deletes one location by id and shows any error. An id that matches nothing still returns
    ''' True.
    ''' </summary>
    Public Shared Function eliminarUbicacion(ByVal idUbicacion As Integer)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("delete from Ubicacion where idUbicacion =" & idUbicacion, cn)
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As Exception
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
#End Region

#Region "Respaldo"
    ''' <summary>
    ''' Writes a full backup of bdSIGORPROD to RUTA through a connection to master, built from
    ''' My.Settings rather than cadenaConexion. RUTA is a path on the database server's machine,
    ''' because BACKUP writes there. NOINIT appends this backup set to an existing file instead of
    ''' overwriting it. Returns True on success, or False after showing the error.
    ''' </summary>
    Public Shared Function crear_backup(ByVal RUTA As String) As Boolean
        Dim sqlConBuilder As New SqlClient.SqlConnectionStringBuilder
        sqlConBuilder.DataSource = My.Settings.Servidor
        sqlConBuilder.InitialCatalog = "master"
        sqlConBuilder.IntegratedSecurity = My.Settings.Integridad
        sqlConBuilder.UserID = My.Settings.User
        sqlConBuilder.Password = My.Settings.Password
        ' Using disposes the connection even when Return leaves from inside the Try.
        Using consql As New SqlClient.SqlConnection(sqlConBuilder.ConnectionString)
            Try
                consql.Open()
                Dim strsql As String = "BACKUP DATABASE [bdSIGORPROD] TO  DISK = @ruta WITH DESCRIPTION = N'bdSIGORPROD', NOFORMAT, NOINIT, NAME = N'bdSIFORPROD', SKIP, NOREWIND, NOUNLOAD,  STATS = 10"
                Dim comando As New SqlClient.SqlCommand(strsql.ToString, consql)
                comando.Parameters.AddWithValue("@ruta", RUTA & "")
                comando.ExecuteNonQuery()
                Return True
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Return False
            Finally
                consql.Close()
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Restores bdSIGORPROD from the file at RUTA, overwriting the existing database because of
    ''' WITH REPLACE. It connects to master with settings taken from My.Settings. Returns True on
    ''' success, or False after showing the error.
    ''' </summary>
    Public Shared Function restaurar_backup(ByVal RUTA As String) As Boolean
        Dim sqlConBuilder As New SqlClient.SqlConnectionStringBuilder
        sqlConBuilder.DataSource = My.Settings.Servidor
        sqlConBuilder.InitialCatalog = "master"
        sqlConBuilder.IntegratedSecurity = My.Settings.Integridad
        sqlConBuilder.UserID = My.Settings.User
        sqlConBuilder.Password = My.Settings.Password
        ' Clears the connection pools first, so pooled connections this program still holds to
        ' bdSIGORPROD do not block the restore, which needs the database free of other sessions.
        SqlClient.SqlConnection.ClearAllPools()
        Using consql As New SqlClient.SqlConnection(sqlConBuilder.ConnectionString)
            Try
                consql.Open()
                Dim strsql As String = "RESTORE DATABASE [bdSIGORPROD] FROM DISK = @ruta WITH REPLACE"
                Dim comando As New SqlClient.SqlCommand(strsql.ToString, consql)
                comando.Parameters.AddWithValue("@ruta", RUTA & "")
                comando.ExecuteNonQuery()
                Return True
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Return False
            Finally
                consql.Close()
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Checks whether the database named in My.Settings.BaseDatos exists on a server, using the
    ''' credentials passed in rather than the saved ones. The count comes back as "1" or "0". Any
    ''' failure, including a wrong server or login, is swallowed and also yields "0".
    ''' </summary>
    Public Shared Function verificarBaseDatos(ByVal integridad, ByVal servidor, ByVal user, ByVal password)
        Dim cantidad As String = "0"
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = "Integrated Security = " & integridad & " ;data source =" & servidor & "; Initial Catalog = master ;connection timeout=30;user=" & user & ";password=" & password
            cn.Open()
            Dim cm As New SqlCommand
            cm.Connection = cn
            cm.CommandText = "select count(*) from sysdatabases where name=@nombre"
            cm.Parameters.AddWithValue("@nombre", My.Settings.BaseDatos & "")
            cantidad = cm.ExecuteScalar
            cn.Close()
        Catch ex As Exception
        End Try
        Return cantidad
    End Function
#End Region

#Region "perfil"
    ''' <summary>
    ''' Gives the newest profile one permisos row for each form id from 1 to 42, all allowed. It
    ''' relies on obtenerIdPerfil returning the profile that insertarPerfil has just inserted, so it
    ''' must run right after that insert.
    ''' </summary>
    Public Shared Sub insertFormPermiso()
        Dim idPerfil As Integer = obtenerIdPerfil()
        Dim cont As Integer
        ' The form ids 1 to 42 are fixed here, so a form with a higher id gets no row for new
        ' profiles.
        For cont = 1 To 42
            insertarNuevoPermiso(cont, idPerfil)
        Next
    End Sub
    ''' <summary>
    ''' Returns the highest idPerfil as text, which insertFormPermiso converts to Integer. Errors go
    ''' to the caller.
    ''' </summary>
    Public Shared Function obtenerIdPerfil()
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "select max(idPerfil) from Perfil"
        Dim resultado As String = cm.ExecuteScalar
        cn.Close()
        Return resultado
    End Function
    ''' <summary>
    ''' Inserts one permisos row as (form, profile, 1), so the values must follow the permisos
    ''' column order. A database error for one row is shown and does not stop the loop in
    ''' insertFormPermiso.
    ''' </summary>
    Public Shared Sub insertarNuevoPermiso(ByVal idForm As Integer, ByVal idPerfil As Integer)
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("insert into Permisos values (" & idForm & "," & idPerfil & ",1)", cn)
            cm.ExecuteNonQuery()
        Catch ex As SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a profile and then its 42 default permissions. insertFormPermiso runs inside the Try
    ''' while this connection is still open. Because insertarNuevoPermiso handles its own database
    ''' errors, True is returned even if some permission rows fail.
    ''' </summary>
    Public Shared Function insertarPerfil(ByVal nombrePerfil As String)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("insert into perfil values (@nombre)", cn)
            With cm
                .Parameters.Add(New SqlParameter("@nombre", SqlDbType.VarChar)).Value = nombrePerfil
            End With
            cm.ExecuteNonQuery()
            resp = True
            insertFormPermiso()
        Catch ex As SqlException
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    Public Shared Function modificarPerfil(ByVal idPerfil As Integer, ByVal nombrePerfil As String)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("update perfil set nombrePerfil=@nombreUbicacion where idPerfil = @idUbicacion", cn)
            With cm
                .Parameters.Add(New SqlParameter("@idUbicacion", SqlDbType.Int)).Value = idPerfil
                .Parameters.Add(New SqlParameter("@nombreUbicacion", SqlDbType.VarChar)).Value = nombrePerfil
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
    ''' <summary>
    ''' Removes the profile's permisos rows first and then the profile itself, both on one
    ''' connection; the argument named idUbicacion is the profile id. The two deletes share no
    ''' transaction, so a failure in the second one leaves the profile without permissions.
    ''' </summary>
    Public Shared Function eliminarPerfil(ByVal idUbicacion As Integer)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("delete from permisos where idperfil =" & idUbicacion, cn)
            cm.ExecuteNonQuery()
            Dim cm1 As New SqlCommand("delete from perfil where idperfil =" & idUbicacion, cn)
            cm1.ExecuteNonQuery()
            resp = True
        Catch ex As Exception
            resp = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            cn.Close()
        End Try
        Return resp
    End Function

    ''' <summary>
    ''' Lists every perfil row with its raw column names.
    ''' </summary>
    Public Shared Sub listarPerfiles(ByRef dgvTipos As DataGridView)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "Select * from Perfil"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists one profile's permissions by form name. idPermiso comes first, so the caller can pass
    ''' it to modificarPermiso after the Permitir cell is edited.
    ''' </summary>
    Public Shared Sub listarPermisos(ByRef dgvTipos As DataGridView, ByVal idPerfil As Integer)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL = "select permisos.idPermiso,formularios.nombreFormulario as 'Formulario',permisos.permitir as 'Permitir' from formularios inner join permisos on permisos.idFormulario = Formularios.idFormulario where permisos.idPerfil = " & idPerfil
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            dgvTipos.DataSource = dt
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets permitir for one permisos row. A database error returns False without any message.
    ''' </summary>
    Public Shared Function modificarPermiso(ByVal idPermiso As Integer, ByVal permitir As Integer)
        Dim resp As Boolean = False
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        Try
            cn.Open()
            Dim cm As New SqlCommand("update permisos set permitir=@permitir where idPermiso = @idPermiso", cn)
            With cm
                .Parameters.Add(New SqlParameter("@idPermiso", SqlDbType.Int)).Value = idPermiso
                .Parameters.Add(New SqlParameter("@permitir", SqlDbType.Int)).Value = permitir
            End With
            cm.ExecuteNonQuery()
            resp = True
        Catch ex As SqlException
            resp = False
        Finally
            cn.Close()
        End Try
        Return resp
    End Function
#End Region

#Region "Existencia"
    ' Mono's DataGridView makes no column for a Byte() field such as foto, while the reports read the
    ' columns after it by their place in the query; an empty column is put back in its place.
    Private Shared Sub enlazarInforme(ByVal dgvProductos As DataGridView, ByVal dt As DataTable)
        ' Clearing first drops columns left over from an earlier report, so the Contains check
        ' below sees only columns generated for this table.
        dgvProductos.Columns.Clear()
        dgvProductos.DataSource = dt
        For Each columna As DataColumn In dt.Columns
            ' Each missing column is put back at its table ordinal. In listadoExistencias foto has
            ' ordinal 7, so the image column returns to position 7 and nombreUbicacion stays at 8,
            ' where the positional reads expect it.
            If Not dgvProductos.Columns.Contains(columna.ColumnName) Then dgvProductos.Columns.Insert(columna.Ordinal, New DataGridViewImageColumn With {.Name = columna.ColumnName})
        Next
    End Sub
    ''' <summary>
    ''' Lists the current company's stock for the report grid. conCant "Si" keeps products with
    ''' quantity above 0, "No" keeps all of them, and any other value leaves the SQL empty so the
    ''' error is shown. Column order: id 0, code 1, name 2, type 3, quantity 4, description 5,
    ''' presentation 6, photo 7, location 8.
    ''' </summary>
    Public Shared Sub listadoExistencias(ByRef dgvProductos As DataGridView, ByVal conCant As String)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL As String = ""
            If conCant = "Si" Then
                cadenaSQL = "select idProducto,codProducto,nombreProducto,tipo.nombreTipo,producto.cantidad,descripcion,presentacion.nombrePresentacion, foto, ubicacion.nombreUbicacion from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion where idEmpresa = " & Usuario.idEmpresa & " And cantidad > 0"
            ElseIf conCant = "No" Then
                cadenaSQL = "select idProducto,codProducto,nombreProducto,tipo.nombreTipo,producto.cantidad,descripcion,presentacion.nombrePresentacion, foto, ubicacion.nombreUbicacion from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion where idEmpresa = " & Usuario.idEmpresa
            End If


            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            enlazarInforme(dgvProductos, dt)
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same query as ExtraerImagenProducto: a product's photo bytes, or Nothing for an unknown id,
    ''' with errors going to the caller.
    ''' </summary>
    Public Shared Function ExtraerImagenArticulo(ByVal idArticulo As Integer) As Byte()
        Dim cn As New SqlConnection
        cn.ConnectionString = cadenaConexion
        cn.Open()
        Dim cm As New SqlCommand
        cm.Connection = cn
        cm.CommandText = "Select foto From Producto Where idProducto = " & idArticulo
        ExtraerImagenArticulo = cm.ExecuteScalar
        cn.Close()
    End Function

#End Region

#Region "reportes"
    ''' <summary>
    ''' Uses the same columns and positions as listadoExistencias, limited to one tipo of the
    ''' current company.
    ''' </summary>
    Public Shared Sub articulosTipo(ByRef dgvProductos As DataGridView, ByVal idTipo As Integer)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL As String = ""
            cadenaSQL = "select idProducto,codProducto,nombreProducto,tipo.nombreTipo,producto.cantidad,descripcion,presentacion.nombrePresentacion, foto, ubicacion.nombreUbicacion from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion where idEmpresa = " & Usuario.idEmpresa & " And producto.idTipo = " & idTipo

            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            enlazarInforme(dgvProductos, dt)
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same columns and positions as listadoExistencias, limited to one presentation of
    ''' the current company.
    ''' </summary>
    Public Shared Sub articulosPresentacion(ByRef dgvProductos As DataGridView, ByVal idPresentacion As Integer)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL As String = ""
            cadenaSQL = "select idProducto,codProducto,nombreProducto,tipo.nombreTipo,producto.cantidad,descripcion,presentacion.nombrePresentacion, foto, ubicacion.nombreUbicacion from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion where idEmpresa = " & Usuario.idEmpresa & " And producto.idPresentacion = " & idPresentacion
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            enlazarInforme(dgvProductos, dt)
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same columns and positions as listadoExistencias, limited to one location of the
    ''' current company.
    ''' </summary>
    Public Shared Sub articulosUbicacion(ByRef dgvProductos As DataGridView, ByVal idUbicacion As Integer)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL As String = ""
            cadenaSQL = "select idProducto,codProducto,nombreProducto,tipo.nombreTipo,producto.cantidad,descripcion,presentacion.nombrePresentacion, foto, ubicacion.nombreUbicacion from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion where idEmpresa = " & Usuario.idEmpresa & " And producto.idUbicacion = " & idUbicacion
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            enlazarInforme(dgvProductos, dt)
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists venta movements dated from the start of fechaInicio to the end of fechaFinal, both
    ''' days included, for products of the current company. Its columns sit one place later than in
    ''' the stock reports: venta quantity at 4, date at 5, photo at 8, location at 9.
    ''' </summary>
    Public Shared Sub salidasPeriodo(ByRef dgvProductos As DataGridView, ByVal fechaInicio As DateTime, ByVal fechaFinal As DateTime)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL As String = ""
            ' The time parts of both dates are dropped, using 00:00:00 on the first day and
            ' 23:59:59 on the last. The dates are written day/month/year in the layout
            ' insertarVenta uses.
            Dim fechas As String = fechaInicio.Day & "/" & fechaInicio.Month & "/" & fechaInicio.Year & " 00:00:00"
            Dim fechas1 As String = fechaFinal.Day & "/" & fechaFinal.Month & "/" & fechaFinal.Year & " 23:59:59"
            ' The company filter is on producto.idEmpresa, the product's company, not
            ' venta.idEmpresa.
            cadenaSQL = "select producto.idProducto,codProducto,nombreProducto,tipo.nombreTipo,venta.cantidad,venta.fechaVenta,descripcion,presentacion.nombrePresentacion, foto, ubicacion.nombreUbicacion from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion inner join venta on producto.idProducto = venta.idProducto where producto.idEmpresa = " & Usuario.idEmpresa & " And venta.fechaVenta >= '" & fechas & "' and venta.fechaVenta <= '" & fechas1 & "'"
            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            enlazarInforme(dgvProductos, dt)
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists every venta row of one product of the current company, with the same columns and
    ''' positions as salidasPeriodo.
    ''' </summary>
    Public Shared Sub salidasArticulo(ByRef dgvProductos As DataGridView, ByVal idArticulo As Integer)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL As String = ""
            cadenaSQL = "select producto.idProducto,codProducto,nombreProducto,tipo.nombreTipo,venta.cantidad,venta.fechaVenta,descripcion,presentacion.nombrePresentacion, foto, ubicacion.nombreUbicacion from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion inner join venta on producto.idProducto = venta.idProducto where producto.idEmpresa = " & Usuario.idEmpresa & " And Producto.idProducto = " & idArticulo

            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            enlazarInforme(dgvProductos, dt)
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of salidasPeriodo for compra rows: the whole days from fechaInicio to fechaFinal,
    ''' with compra quantity at 4 and compra date at 5.
    ''' </summary>
    Public Shared Sub entradasPeriodo(ByRef dgvProductos As DataGridView, ByVal fechaInicio As DateTime, ByVal fechaFinal As DateTime)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL As String = ""
            Dim fechas As String = fechaInicio.Day & "/" & fechaInicio.Month & "/" & fechaInicio.Year & " 00:00:00"
            Dim fechas1 As String = fechaFinal.Day & "/" & fechaFinal.Month & "/" & fechaFinal.Year & " 23:59:59"
            cadenaSQL = "select producto.idProducto,codProducto,nombreProducto,tipo.nombreTipo,compra.cantidad,compra.fechacompra,descripcion,presentacion.nombrePresentacion, foto, ubicacion.nombreUbicacion from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion inner join compra on producto.idProducto = compra.idProducto where producto.idEmpresa = " & Usuario.idEmpresa & " And compra.fechacompra >= '" & fechas & "' and compra.fechacompra <= '" & fechas1 & "'"

            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            enlazarInforme(dgvProductos, dt)
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists every compra row of one product of the current company, with the same columns and
    ''' positions as entradasPeriodo.
    ''' </summary>
    Public Shared Sub entradasArticulo(ByRef dgvProductos As DataGridView, ByVal idArticulo As Integer)
        Try
            Dim cn As New SqlConnection
            cn.ConnectionString = cadenaConexion
            cn.Open()
            Dim da As New SqlDataAdapter
            Dim dt As New DataTable
            Dim cadenaSQL As String = ""
            cadenaSQL = "select producto.idProducto,codProducto,nombreProducto,tipo.nombreTipo,compra.cantidad,compra.fechacompra,descripcion,presentacion.nombrePresentacion, foto, ubicacion.nombreUbicacion from producto inner join presentacion on producto.idPresentacion=presentacion.idPresentacion inner join tipo on producto.idTipo=tipo.idTipo inner join ubicacion on producto.idUbicacion=ubicacion.idubicacion inner join compra on producto.idProducto = compra.idProducto where producto.idEmpresa = " & Usuario.idEmpresa & " And Producto.idProducto = " & idArticulo

            da = New SqlDataAdapter(cadenaSQL, cn)
            da.Fill(dt)
            enlazarInforme(dgvProductos, dt)
            cn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
End Class
