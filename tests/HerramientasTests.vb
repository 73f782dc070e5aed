Imports Xunit
Imports MinoDor
Imports Microsoft.Office.Interop

' Herramientas: exportar e importar Excel, copia de seguridad, restaurar e historial.
Public Class HerramientasTests

    Private Shared Function Unico() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared Function Ruta(nombre As String) As String
        ' Eight hex characters are added after the name; callers append the extension themselves.
        Return IO.Path.Combine(IO.Path.GetTempPath(), nombre & Unico())
    End Function

    ' Pone la ruta en el dialogo de archivos, pulsa su boton Guardar/Abrir cuando aparece y da cada paso extra.
    Private Shared Function Elegir(dialogo As FileDialog, archivo As String, accion As Action, Optional paso As Action = Nothing) As List(Of String)
        ' The file name is set before the action, so when Aceptar clicks the dialog's accept
        ' button this path is the one chosen.
        dialogo.FileName = archivo
        Return Dialogos.Aceptar(accion, paso)
    End Function

    ' Un libro hecho a mano: encabezados en la fila 1 y una fila por arreglo.
    Private Shared Function Libro(ParamArray filas()() As String) As String
        ' Excel cells are 1-based, so filas(f)(c) goes to row f+1, column c+1. For example, the
        ' first data array, filas(1), fills row 2 beneath the headers in row 1.
        Dim app As New Excel.Application, l = app.Workbooks.Add(), archivo = Ruta("libro") & ".xlsx"
        For f = 0 To filas.Length - 1
            For c = 0 To filas(f).Length - 1
                l.Worksheets(1).Cells(f + 1, c + 1) = filas(f)(c)
            Next
        Next
        l.SaveAs(archivo)
        Return archivo
    End Function

    <Fact>
    Public Sub ExportarAExcelEscribeLasMismasFilasQueLaLista()
        Dim u = Unico()
        Conexion.insertarTipo("T" & u, "No") : Conexion.insertarPresentacion("P" & u, "No") : Conexion.insertarUbicacion("U" & u)
        ' Quantity 4 and a DBNull description produce the "4||" in the expected exported line.
        Conexion.insertarProducto("C" & u, "A" & u, Id("Tipo", "Tipo", "T" & u), 4, DBNull.Value, Id("Presentacion", "Presentacion", "P" & u), New PictureBox With {.Image = MinoDor.My.Resources.sinImagen}, "", Id("Ubicacion", "Ubicacion", "U" & u), Usuario.idEmpresa)
        Dim archivo = Ruta("exp") & ".xlsx"
        Using frm As New frmHerramientas
            frm.Show()
            Assert.Contains("Datos exportados correctamente", Elegir(frm.SaveFileDialog1, archivo, Sub() frm.btnExportar.PerformClick()))
            ' Reads the saved workbook back through OleDb from sheet Hoja1, taking the first row
            ' as headers.
            Dim ds As New DataSet, da As New ExcelOleDb.OleDbDataAdapter("Select * From [Hoja1$]", "Data Source=" & archivo & ";HDR=YES")
            da.Fill(ds)
            ' Skip(1) leaves out the grid's first column, which the export does not write, so the
            ' two row lists can be compared in the same order.
            Dim lista = CType(frm.dgvExportar.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Skip(1)))
            Assert.Equal(lista, ds.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
            Assert.Contains("C" & u & "|A" & u & "|T" & u & "|4||P" & u & "|U" & u, lista)
            Assert.Equal("Codigo de Barras", ds.Tables(0).Columns(0).ColumnName)
        End Using
    End Sub

    ' Importa el libro desde Herramientas con el asistente en la tabla dada; devuelve el estado y el resultado que muestra.
    Private Shared Function Importar(archivo As String, tabla As Integer) As String()
        ' Stays Nothing if the wizard never becomes visible.
        Dim textos As String() = Nothing
        Using frm As New frmHerramientas
            frm.Show()
            frm.btnImportarExcel.PerformClick()
            Elegir(frm.OpenFileDialog1, archivo, Sub() frm.btnImportar.PerformClick(),
                   Sub()
                       Dim w = Application.OpenForms.OfType(Of frmImportarExcel).FirstOrDefault()
                       ' paso runs on every tick, so it waits until the wizard is shown before
                       ' working the steps.
                       If w Is Nothing OrElse Not w.Visible Then Return
                       ' Button1 loads the sheet, cbTabla picks the target and btnSig imports. In
                       ' these tests, index 0 takes the seven-column article sheet, 1 goes to
                       ' Tipos and 3 to Presentaciones.
                       w.Button1.PerformClick() : w.cbTabla.SelectedIndex = tabla : w.btnSig.PerformClick()
                       ' The status label and the results box are read before Button4 is pressed.
                       textos = {w.lblInfoimport.Text, w.txtResultados.Text}
                       w.Button4.PerformClick()
                   End Sub)
        End Using
        Return textos
    End Function

    <Fact>
    Public Sub ImportarDesdeExcelPasaPorElAsistenteYGuardaLosArticulos()
        Dim u = Unico()
        Dim archivo = Libro({"Codigo", "Nombre", "Tipo", "Cantidad", "Descripcion", "Presentacion", "Ubicacion"}, {"C" & u, "A" & u, "T" & u, "7", "hecho a mano", "P" & u, "U" & u})
        Assert.Equal({"Datos guardados", "Todas las filas fueron guardadas, pulse Finalizar para salir"}, Importar(archivo, 0))
        Assert.NotEqual(0, Id("Producto", "Producto", "A" & u))
        Assert.NotEqual(0, Id("Tipo", "Tipo", "T" & u))
        Assert.Equal("Importo datos desde Excel (" & archivo & ")", UltimoHistorial())
        ' Una fila con el tipo vacío no se puede leer: el asistente lo avisa en lugar de parar en silencio.
        frmImportarExcel.LibroExcel = Libro({"Codigo", "Nombre", "Tipo", "Cantidad", "Descripcion", "Presentacion", "Ubicacion"}, {"D" & u, "B" & u, "", "7", "", "P" & u, "U" & u})
        Using w As New frmImportarExcel
            w.Show()
            w.Button1.PerformClick()
            Assert.NotEmpty(Dialogos.Responder(Sub() w.btnSig.PerformClick()))
        End Using
    End Sub

    ' Las filas que ya existen quedan listadas como error; sin ninguna fila guardada no hay "Datos guardados" ni historial.
    <Fact>
    Public Sub ImportarFilasRepetidasConservaLosErroresYSoloAnotaLoGuardado()
        Dim u = Unico()
        Dim archivo = Libro({"Nombre"}, {"T" & u}, {"N" & u})
        Conexion.insertarTipo("T" & u, "No")
        ' For example, errorFila(1) is "Error: La fila 1 No se pudo guardar" followed by CrLf; row
        ' 1 is the first row under the header.
        Dim errorFila = Function(n As Integer) "Error: La fila " & n & " No se pudo guardar" & vbCrLf
        ' The first import fails on row 1 because that type already exists, but saves row 2, so
        ' the status becomes "Datos guardados".
        Assert.Equal({"Datos guardados", errorFila(1)}, Importar(archivo, 1))
        Assert.NotEqual(0, Id("Tipo", "Tipo", "N" & u))
        ' A known history entry is written first; since both rows now exist, nothing is saved and
        ' the newest entry must still be this one.
        Conexion.insertarhistorial("Antes " & u)
        Assert.Equal({"Guardando Datos...", errorFila(1) & errorFila(2)}, Importar(archivo, 1))
        Assert.Equal("Antes " & u, UltimoHistorial())
    End Sub

    ' Hojas de una columna van a Tipos, Ubicaciones o Presentaciones; si no coinciden las columnas, Siguiente queda apagado.
    <Fact>
    Public Sub ElAsistenteSoloSigueCuandoLasColumnasCoinciden()
        Dim u = Unico()
        frmImportarExcel.LibroExcel = Libro({"Nombre"}, {"X" & u})
        Using w As New frmImportarExcel
            w.Show()
            w.Button1.PerformClick()
            ' One column does not match the default article target, so Siguiente stays disabled
            ' until a one-column table is chosen.
            Assert.False(w.btnSig.Enabled)
            Assert.Equal("El numero de columnas no coinciden, por favor verifique", w.lblInfo.Text)
            w.cbTabla.SelectedIndex = 3
            Assert.True(w.btnSig.Enabled)
            w.btnSig.PerformClick()
        End Using
        Assert.NotEqual(0, Id("Presentacion", "Presentacion", "X" & u))
    End Sub

    <Fact>
    Public Sub CrearBackupEscribeLaCopia()
        Dim archivo = Ruta("copia") & ".bak"
        Using frm As New frmHerramientas
            frm.Show()
            frm.btnExportarBackup.PerformClick()
            Assert.Contains("Copia de seguridad creada correctamente", Elegir(frm.SaveFileDialog2, archivo, Sub() frm.btnCrearBackup.PerformClick()))
        End Using
        Assert.True(IO.File.Exists(archivo))
    End Sub

    <Fact>
    Public Sub RestaurarBackupDeshaceLosCambiosPosteriores()
        Dim u = Unico(), archivo = Ruta("copia") & ".bak"
        ' The copy is taken before the insert, so restoring it must remove the type inserted
        ' afterwards; Id then returns 0.
        Assert.True(Conexion.crear_backup(archivo))
        Conexion.insertarTipo("T" & u, "No")
        Assert.NotEqual(0, Id("Tipo", "Tipo", "T" & u))
        Using frm As New frmHerramientas
            frm.Show()
            frm.btnImportarBackup.PerformClick()
            Assert.Contains("Copia de seguridad restaurada correctamente", Elegir(frm.OpenFileDialog2, archivo, Sub() frm.btnRestaurar.PerformClick()))
        End Using
        Assert.Equal(0, Id("Tipo", "Tipo", "T" & u))
    End Sub

    <Fact>
    Public Sub RestaurarUnaCopiaQueNoExisteAvisaYNoCambiaNada()
        ' A path that does not exist makes restaurar_backup return False after exactly one message
        ' box.
        Dim textos = Dialogos.Responder(Sub() Assert.False(Conexion.restaurar_backup(Ruta("nada") & ".bak")))
        Assert.Single(textos)
    End Sub

    <Fact>
    Public Sub HistorialMuestraPrimeroLoUltimo()
        Dim u = Unico()
        Conexion.insertarhistorial("Prueba " & u)
        Using frm As New frmHerramientas
            frm.Show()
            frm.btnHistorial.PerformClick()
            ' btnHistorial switches to tab 4, and the newest entry is in row 0, with its
            ' description in column 5.
            Assert.Equal(4, frm.TabControl1.SelectedIndex)
            Assert.Equal("Prueba " & u, frm.dgvHistorial.Item(5, 0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub CadaHerramientaDependeDeSuPermiso()
        Permisos.importarBackup = 0
        Try
            Using frm As New frmHerramientas
                frm.Show()
                Assert.False(frm.btnImportarBackup.Enabled)
                Assert.True(frm.btnExportarBackup.Enabled)
            End Using
        Finally
            ' Reset in Finally, so the permission is granted again for the other tests even if an
            ' assert fails.
            Permisos.importarBackup = -1
        End Try
    End Sub

End Class
