Imports Microsoft.Office.Interop

''' <summary>
''' Tools window whose side buttons switch between five tabs: Excel export (0), Excel import (1),
''' backup (2), restore (3) and history (4), each button enabled by its permission.
''' </summary>
Public Class frmHerramientas

    Private Sub frmHerramientas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnExportarExcel.Enabled = Permisos.exportarExcel = True
        btnImportarExcel.Enabled = Permisos.importarExcel = True
        btnExportarBackup.Enabled = Permisos.exportarBackup = True
        btnImportarBackup.Enabled = Permisos.importarBackup = True
        ' The save-to-Excel button follows the export permission, and the export tab with its
        ' article list is the starting view.
        btnExportar.Enabled = btnExportarExcel.Enabled
        btnExportarExcel.PerformClick()
    End Sub

    Private Sub btnExportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarExcel.Click
        TabControl1.SelectedIndex = 0
        Conexion.listaProductosExcel(dgvExportar)
        ' Column 0 is hidden here and skipped again by the export loop.
        dgvExportar.Columns(0).Visible = False
    End Sub

    Private Sub btnImportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportarExcel.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub btnExportarBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarBackup.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub btnImportarBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportarBackup.Click
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub btnHistorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistorial.Click
        TabControl1.SelectedIndex = 4
        ' listaHistorial returns an error text, or an empty one on success; the newest entries
        ' come first.
        Dim respuesta = Conexion.listaHistorial(dgvHistorial, "select * from historial order by idHistorial desc")
        If respuesta <> "" Then
            MsgBox(respuesta, MsgBoxStyle.Exclamation, Me.Text)
        Else
            dgvHistorial.Columns(0).Visible = False
            dgvHistorial.Columns("descripcion").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        End If
    End Sub

    Private Sub btnExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportar.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            'la columna 0 (No) esta oculta, se exportan las demas con sus nombres en la fila 1
            Dim app As New Excel.Application
            Dim libro As Excel.Workbook = app.Workbooks.Add()
            Dim hoja As Excel.Worksheet = libro.Worksheets(1)
            ' The grid's data source is read back as a DataTable, so the export takes the data
            ' rather than the grid cells.
            Dim dt As DataTable = dgvExportar.DataSource
            ' Excel cells are 1-based: table column C goes to sheet column C and table row F to
            ' sheet row F + 2, below the header row; row 0 of column 1 lands in A2.
            For C As Integer = 1 To dt.Columns.Count - 1
                hoja.Cells(1, C) = dt.Columns(C).ColumnName
                For F As Integer = 0 To dt.Rows.Count - 1
                    hoja.Cells(F + 2, C) = dt.Rows(F)(C)
                Next
            Next
            libro.SaveAs(SaveFileDialog1.FileName)
            libro.Close()
            ' Quit closes the Excel instance started above once the workbook is saved and closed.
            app.Quit()
            Conexion.insertarhistorial("Exporto los articulos a Excel (" & SaveFileDialog1.FileName & ")")
            MsgBox("Datos exportados correctamente", MsgBoxStyle.Information, Me.Text)
        End If
    End Sub

    Private Sub btnImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportar.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            frmImportarExcel.LibroExcel = OpenFileDialog1.FileName
            frmImportarExcel.ShowDialog()
            ' Success is read from the dialog's label after it closes, so the form is disposed
            ' only afterwards; disposing the default instance gives the next import a fresh form.
            If frmImportarExcel.lblInfoimport.Text = "Datos guardados" Then Conexion.insertarhistorial("Importo datos desde Excel (" & OpenFileDialog1.FileName & ")")
            frmImportarExcel.Dispose()
        End If
    End Sub

    Private Sub btnCrearBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCrearBackup.Click
        If SaveFileDialog2.ShowDialog() = DialogResult.OK Then
            ' The history entry and the message follow only a True result.
            If Conexion.crear_backup(SaveFileDialog2.FileName) Then
                Conexion.insertarhistorial("Creo una copia de seguridad (" & SaveFileDialog2.FileName & ")")
                MsgBox("Copia de seguridad creada correctamente", MsgBoxStyle.Information, Me.Text)
            End If
        End If
    End Sub

    Private Sub btnRestaurar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestaurar.Click
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then
            If Conexion.restaurar_backup(OpenFileDialog2.FileName) Then
                Conexion.insertarhistorial("Restauro la copia de seguridad (" & OpenFileDialog2.FileName & ")")
                MsgBox("Copia de seguridad restaurada correctamente", MsgBoxStyle.Information, Me.Text)
                ' Restored data change the totals, so the main form's statistics are recalculated.
                frmPrincipal.estadisticas()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The close buttons of the five tabs share this handler.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click
        Me.Close()
    End Sub
End Class
