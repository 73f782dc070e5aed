' Stand-in for the Jet OLE DB provider (System.Data.OleDb) as frmImportarExcel.Cargar uses it: Mono's OleDb
' throws. Fill reads the sheet of "Select * From [Hoja$]" from the workbook of "Data Source=" into one
' DataTable; with HDR=YES the first row gives the column names (blank ones become F1, F2, ...).
Imports System.Data
Imports System.Text.RegularExpressions
Imports Microsoft.Office.Interop.Excel

Namespace Global.ExcelOleDb

    Public Class OleDbConnection
        Public ConnectionString As String

        Public Sub New(cadena As String)
            ConnectionString = cadena
        End Sub

        Public Sub Open()
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private consulta, cadena As String

        Public Sub New(selectText As String, connectionString As String)
            consulta = selectText : cadena = connectionString
        End Sub

        Public Function Fill(ds As DataSet) As Integer
            Dim ruta = Regex.Match(cadena, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim nombre = Regex.Match(consulta, "\[(.*)\$\]").Groups(1).Value
            Dim hoja = New Application().Workbooks.Open(ruta).Worksheets(nombre)
            Dim hdr = cadena.IndexOf("HDR=NO", StringComparison.OrdinalIgnoreCase) < 0
            Dim t = ds.Tables.Add("Table")
            For c = 1 To hoja.Columnas
                Dim n = If(hdr, CStr(hoja.Cells(1, c).Value), "")
                If n = "" OrElse t.Columns.Contains(n) Then n = "F" & c
                t.Columns.Add(n)
            Next
            For f = If(hdr, 2, 1) To hoja.Filas
                Dim fila(hoja.Columnas - 1) As Object, vacia = True
                For c = 1 To hoja.Columnas
                    fila(c - 1) = hoja.Cells(f, c).Value
                    If fila(c - 1) IsNot Nothing Then vacia = False
                Next
                If Not vacia Then t.Rows.Add(fila)
            Next
            Return t.Rows.Count
        End Function
    End Class

End Namespace
