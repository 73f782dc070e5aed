' Imports the sheets of an Excel workbook into the application's tables through a tabbed wizard
' form. On load, Excel interop lists the sheet names of the shared workbook path, and the selected
' sheet is read through a Jet OLE DB connection into two grids. Choosing a target table in cbTabla
' rebuilds the expected-column grid, and the next step is enabled only when its column count
' matches the data grid. btnSig then walks every data row and calls the insert routines; for
' articles it first looks up or creates the related type, presentation and location ids.
' LibroExcel must hold the workbook path before the form loads.
Imports System.IO
Imports ExcelOleDb
Imports Microsoft.Office.Interop

Public Class frmImportarExcel
    Dim ok As Boolean = False

    'Creamos una variable publica para compartir el libro de excel
    Public Shared LibroExcel As String

    ''' <summary>
    ''' Reads every cell of the sheet sHoja into a DataSet and binds its first table to dgv. HDR=YES
    ''' makes the first sheet row supply the column names rather than a data row. The function
    ''' returns False when the file is missing or any exception occurs, after showing a message, and
    ''' True once the grid is bound.
    ''' </summary>
    Public Function Cargar(ByVal SLibro As String, ByVal sHoja As String, ByRef dgv As DataGridView)
        Dim bOK As Boolean = False
        Dim strConn As String
        'Creamos la cadena de conexion
        strConn = "Provider=Microsoft.Jet.OLEDB.4.0;" _
        & "Data Source=" & SLibro & ";Extended Properties=""Excel 8.0;HDR=YES"""

        Try
            'Creamos el objeto de conexion
            Dim oConn As New OleDbConnection(strConn)

            'Verificamos si el libro existe
            If Not File.Exists(SLibro) Then
                ' The file check runs before any query, so a bad path gives a clear message
                ' instead of a provider error.
                MsgBox("No se encontró el Libro: " & SLibro, MsgBoxStyle.Critical, "Ruta inválida")
                Return False
            End If

            'Instanciamos nuestro objeto Adapter
            Dim oDA As New OleDbDataAdapter("Select * From [" & sHoja & "$]", strConn)

            'Creamos en Nuevo DataSet
            Dim oDS As New DataSet

            'Utilizamos el metodo Fill del Adapter para
            'traer los datos de la hoja
            oDA.Fill(oDS)

            'Espeficicamos el origen de datos de nuestro
            'DataGrid (dgv)
            With dgv
                ' Fill creates a single table for the single SELECT, so index 0 is the sheet's
                ' data.
                .DataSource = oDS.Tables(0)
            End With

            bOK = True
        Catch ex As Exception
            MsgBox(ex.Message)
            bOK = False
        End Try

        Return bOK

    End Function
    ''' <summary>
    ''' Opens LibroExcel in a separate Excel instance only to read the worksheet names into
    ''' ListBox1, then closes the workbook and quits Excel so the process does not stay open.
    ''' </summary>
    Sub listarHojas()
        Dim app As Excel.Application = New Excel.Application
        Dim libro As Excel.Workbook
        Dim hoja As Excel.Worksheet

        libro = app.Workbooks.Open(LibroExcel)
        For Each hoja In libro.Worksheets
            ListBox1.Items.Add(hoja.Name)
        Next
        ' Selecting the first item raises ListBox1_SelectedIndexChanged, which loads that sheet
        ' into both grids.
        ListBox1.SelectedIndex = 0

        libro.Close()  'Cerramos el libro
        libro = Nothing

        app.Quit()  'Cerramos applicación de excel
        app = Nothing
    End Sub

    Private Sub frmImportarExcel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Cargar el libro de Excel
        cbTabla.SelectedIndex = 0
        ' The sheet list must be filled first, because Cargar takes the sheet name from
        ' ListBox1.SelectedItem.
        listarHojas()
        ' The same sheet feeds both grids; dgvDatos is the one whose column count is checked and
        ' whose rows are inserted.
        Cargar(LibroExcel, ListBox1.SelectedItem, dgvArticulos)
        Cargar(LibroExcel, ListBox1.SelectedItem, dgvDatos)
    End Sub

    ''' <summary>
    ''' Picking another sheet reloads both grids, so the column check must be redone afterwards
    ''' (Button1 does this).
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Cargar(LibroExcel, ListBox1.SelectedItem, dgvArticulos)
        Cargar(LibroExcel, ListBox1.SelectedItem, dgvDatos)
    End Sub

    ''' <summary>
    ''' Removes columns from the last index down, once per existing column; with 7 columns it
    ''' removes index 6, then 5, down to 0, so every index stays valid. It then adds the columns
    ''' expected by the chosen table: 7 for articles, 1 for types, locations or presentations.
    ''' </summary>
    Private Sub cbTabla_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTabla.SelectedIndexChanged
        Dim cantidad As Integer
        'Borrar Las columnas de la estructura que no sirven
        cantidad = dgvEstructura.Columns.Count - 1
        For A As Integer = 0 To dgvEstructura.Columns.Count - 1
            dgvEstructura.Columns.RemoveAt(cantidad)
            cantidad = cantidad - 1
        Next

        If cbTabla.SelectedIndex = 0 Then
            dgvEstructura.Columns.Add("CodigoBarras", "Cod. Barras")
            dgvEstructura.Columns.Add("Nombre", "Nombre Articulos")
            dgvEstructura.Columns.Add("Tipo", "Tipo")
            dgvEstructura.Columns.Add("Cantidad", "Cantidad")
            dgvEstructura.Columns.Add("Descripcion", "Descripcion")
            dgvEstructura.Columns.Add("Presentacion", "Presentacion")
            dgvEstructura.Columns.Add("Ubicacion", "Ubicacion")

        ElseIf cbTabla.SelectedIndex = 1 Then
            dgvEstructura.Columns.Add("NombreTipo", "Nombre del tipo")
        ElseIf cbTabla.SelectedIndex = 2 Then
            dgvEstructura.Columns.Add("NombreUbicacion", "Nombre de la Ubicacion")
        ElseIf cbTabla.SelectedIndex = 3 Then
            dgvEstructura.Columns.Add("NombrePresentacion", "Nombre de la Presentacion")
        End If
        ' Only the counts are compared, not names or order; an article sheet must have exactly 7
        ' columns. This runs on load before dgvDatos is filled, so Button1 repeats it.
        If dgvEstructura.Columns.Count = dgvDatos.Columns.Count Then
            lblInfo.Text = "Pulse Siguiente para Vincular los Datos"
            lblInfo.ForeColor = Color.Green
            btnSig.Enabled = True
            btnSig.Focus()
        Else
            lblInfo.Text = "El numero de columnas no coinciden, por favor verifique"
            lblInfo.ForeColor = Color.Red
            btnSig.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Moves to the second tab and reruns the column-count check against the sheet loaded at that
    ''' moment.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TabControl1.SelectedIndex = 1
        If dgvEstructura.Columns.Count = dgvDatos.Columns.Count Then
            lblInfo.Text = "Pulse Siguiente para Vincular los Datos"
            lblInfo.ForeColor = Color.Green
            btnSig.Enabled = True
            btnSig.Focus()
        Else
            lblInfo.Text = "El numero de columnas no coinciden, por favor verifique"
            lblInfo.ForeColor = Color.Red
            btnSig.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Inserts every row of dgvDatos into the table chosen in cbTabla and reports failed rows in
    ''' txtResultados.
    ''' </summary>
    Private Sub btnSig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSig.Click
        TabControl1.SelectedIndex = 2
        lblFilasGuard.Text = "Resultado"
        lblFilasGuard.Visible = True
        Dim bGuardado As Boolean = False
        Dim bError As Boolean = False

        Try

            ' The case values follow the cbTabla order used in cbTabla_SelectedIndexChanged: 0
            ' articles, 1 types, 2 locations, 3 presentations.
            Select Case cbTabla.SelectedIndex
                Case 0  'insertar articulos
                    Dim TipoProducto, PresentacionProducto, UbicacionProducto As Integer
                    ' Article cells are read by position in the dgvEstructura order: 0 barcode, 1
                    ' name, 2 type, 3 quantity, 4 description, 5 presentation, 6 location.
                    For A As Integer = 0 To dgvDatos.Rows.Count - 1
                        'obtener el id de los tipos
                        TipoProducto = ObtenerIDColumna("idTipo", "nombreTipo", "Tipo", dgvDatos(2, A).Value)
                        ' A zero id is treated as "not found": the name is inserted and looked up
                        ' again to get the new id.
                        If TipoProducto = 0 Then
                            insertarTipo(dgvDatos(2, A).Value, "No")
                            TipoProducto = ObtenerIDColumna("idTipo", "nombreTipo", "Tipo", dgvDatos(2, A).Value)
                        End If
                        'obtener el id de la presentacion
                        PresentacionProducto = ObtenerIDColumna("idPresentacion", "nombrePresentacion", "Presentacion", dgvDatos(5, A).Value)
                        If PresentacionProducto = 0 Then
                            insertarPresentacion(dgvDatos(5, A).Value, "No")
                            PresentacionProducto = ObtenerIDColumna("idPresentacion", "nombrePresentacion", "Presentacion", dgvDatos(5, A).Value)
                        End If
                        'obtener el id de la ubicacion
                        UbicacionProducto = ObtenerIDColumna("idUbicacion", "nombreUbicacion", "Ubicacion", dgvDatos(6, A).Value)
                        If UbicacionProducto = 0 Then
                            insertarUbicacion(dgvDatos(6, A).Value)
                            UbicacionProducto = ObtenerIDColumna("idUbicacion", "nombreUbicacion", "Ubicacion", dgvDatos(6, A).Value)
                        End If
                        ' The product is saved with the three resolved ids and the current user's
                        ' company id.
                        If insertarProducto(dgvDatos(0, A).Value, dgvDatos(1, A).Value, TipoProducto, dgvDatos(3, A).Value, dgvDatos(4, A).Value, PresentacionProducto, pbArticulo, Me.Text, UbicacionProducto, Usuario.idEmpresa) = True Then
                            bGuardado = True
                        Else
                            ' A failed row does not stop the loop; its 1-based number is appended,
                            ' so A = 0 is reported as row 1.
                            bError = True
                            txtResultados.ForeColor = Color.Red
                            txtResultados.Text = txtResultados.Text + "Error: La fila " & A + 1 & " No se pudo guardar" & vbCrLf
                        End If
                    Next
                ' Presentations, types and locations use only the first column of each row.
                Case 3  'Insertar presentaciones
                    For A As Integer = 0 To dgvDatos.Rows.Count - 1
                        If insertarPresentacion(dgvDatos(0, A).Value, "No") = True Then
                            bGuardado = True
                        Else
                            bError = True
                            txtResultados.Text = txtResultados.Text + "Error: La fila " & A + 1 & " No se pudo guardar" & vbCrLf
                        End If
                    Next
                Case 1  'insertar tipos
                    For A As Integer = 0 To dgvDatos.Rows.Count - 1
                        If insertarTipo(dgvDatos(0, A).Value, "No") = True Then
                            bGuardado = True
                        Else
                            bError = True
                            txtResultados.Text = txtResultados.Text + "Error: La fila " & A + 1 & " No se pudo guardar" & vbCrLf
                        End If
                    Next
                Case 2  'insert ubicaciones
                    For A As Integer = 0 To dgvDatos.Rows.Count - 1
                        If insertarUbicacion(dgvDatos(0, A).Value) = True Then
                            bGuardado = True
                        Else
                            bError = True
                            txtResultados.Text = txtResultados.Text + "Error: La fila " & A + 1 & " No se pudo guardar" & vbCrLf
                        End If
                    Next
            End Select
            ' The success text replaces the error list only when no row failed; with mixed results
            ' the errors stay and the label still says data was saved.
            If bGuardado And Not bError Then
                txtResultados.Text = "Todas las filas fueron guardadas, pulse Finalizar para salir"
            End If
            If bGuardado Then lblInfoimport.Text = "Datos guardados"
        Catch ex As Exception
            ' An exception ends the loop, so later rows are skipped while rows already inserted
            ' remain stored.
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Closes the wizard and refreshes the main form's statistics; Button2 and Button3 close
    ''' without that refresh.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        frmPrincipal.estadisticas()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
