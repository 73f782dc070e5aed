' Stand-in for Microsoft.Office.Interop.Excel: only the members MinoDor calls. There is no Excel here;
' Workbooks.Open reads .xls/.xlsx with ExcelDataReader and SaveAs writes an .xlsx (plain XML in a zip).
Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports ExcelDataReader

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public Workbooks As New Workbooks
        ''' <summary>
        ''' Does nothing in this stub, unlike Excel interop, where Quit shuts down the Excel
        ''' application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Open(ruta As String) As Workbook
            Dim libro As New Workbook
            Using s = File.OpenRead(ruta), r = ExcelReaderFactory.CreateReader(s)
                Do
                    Dim hoja = libro.Worksheets.Add()
                    hoja.Name = r.Name
                    Dim f = 0
                    While r.Read()
                        f += 1
                        For c = 0 To r.FieldCount - 1
                            If r.GetValue(c) IsNot Nothing Then hoja.Cells(f, c + 1) = r.GetValue(c)
                        Next
                    End While
                Loop While r.NextResult()
            End Using
            Return libro
        End Function

        Public Function Add() As Workbook
            Dim libro As New Workbook
            libro.Worksheets.Add()
            Return libro
        End Function
    End Class

    Public Class Workbook
        Public Worksheets As New Sheets

        ''' <summary>
        ''' Does nothing in this stub, whereas in Excel interop Close closes the workbook.
        ''' </summary>
        Public Sub Close()
        End Sub

        Public Sub SaveAs(ruta As String)
            Const R = "http://schemas.openxmlformats.org/package/2006/relationships"
            Const O = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
            Const T = "application/vnd.openxmlformats-officedocument.spreadsheetml."
            Dim hojas = "", rels = "", tipos = ""
            Using z As New ZipArchive(File.Create(ruta), ZipArchiveMode.Create)
                For i = 1 To Worksheets.Count
                    hojas &= "<sheet name=""" & Esc(Worksheets(i).Name) & """ sheetId=""" & i & """ r:id=""rId" & i & """/>"
                    rels &= "<Relationship Id=""rId" & i & """ Type=""" & O & "/worksheet"" Target=""worksheets/sheet" & i & ".xml""/>"
                    tipos &= "<Override PartName=""/xl/worksheets/sheet" & i & ".xml"" ContentType=""" & T & "worksheet+xml""/>"
                    Parte(z, "xl/worksheets/sheet" & i & ".xml", HojaXml(Worksheets(i)))
                Next
                Parte(z, "[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types"">" &
                      "<Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/>" &
                      "<Default Extension=""xml"" ContentType=""application/xml""/>" &
                      "<Override PartName=""/xl/workbook.xml"" ContentType=""" & T & "sheet.main+xml""/>" & tipos & "</Types>")
                Parte(z, "_rels/.rels", "<Relationships xmlns=""" & R & """><Relationship Id=""rId1"" Type=""" & O & "/officeDocument"" Target=""xl/workbook.xml""/></Relationships>")
                Parte(z, "xl/workbook.xml", "<workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""" & O & """><sheets>" & hojas & "</sheets></workbook>")
                Parte(z, "xl/_rels/workbook.xml.rels", "<Relationships xmlns=""" & R & """>" & rels & "</Relationships>")
            End Using
        End Sub

        Private Shared Function HojaXml(h As Worksheet) As String
            Dim sb As New StringBuilder("<worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>")
            For f = 1 To h.Filas
                sb.Append("<row r=""" & f & """>")
                For c = 1 To h.Columnas
                    Dim v = h.Cells(f, c).Value, celda = Letra(c) & f
                    If v Is Nothing OrElse IsDBNull(v) Then Continue For
                    Select Case Type.GetTypeCode(v.GetType())
                        Case TypeCode.SByte To TypeCode.Decimal
                            sb.Append("<c r=""" & celda & """><v>" & Convert.ToString(v, Globalization.CultureInfo.InvariantCulture) & "</v></c>")
                        Case Else
                            sb.Append("<c r=""" & celda & """ t=""inlineStr""><is><t xml:space=""preserve"">" & Esc(CStr(v)) & "</t></is></c>")
                    End Select
                Next
                sb.Append("</row>")
            Next
            Return sb.Append("</sheetData></worksheet>").ToString()
        End Function

        Private Shared Function Letra(c As Integer) As String
            Return If(c > 26, Letra((c - 1) \ 26), "") & ChrW(65 + (c - 1) Mod 26)
        End Function

        Private Shared Function Esc(s As String) As String
            Return Security.SecurityElement.Escape(s)
        End Function

        Private Shared Sub Parte(z As ZipArchive, nombre As String, xml As String)
            Using w As New StreamWriter(z.CreateEntry(nombre).Open())
                w.Write("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" & xml)
            End Using
        End Sub
    End Class

    ' Worksheets: 1-based by number, or by name.
    Public Class Sheets
        Implements IEnumerable
        Private lista As New List(Of Worksheet)

        Default Public ReadOnly Property Item(i As Object) As Worksheet
            Get
                ' A name that matches no sheet gives Nothing in this stub, unlike Excel interop,
                ' which throws.
                If TypeOf i Is String Then Return lista.Find(Function(h) h.Name = i)
                Return lista(i - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return lista.Count
            End Get
        End Property

        ''' <summary>
        ''' The new sheet goes last and is named Hoja plus its position, whereas Excel by default
        ''' inserts it before the active sheet.
        ''' </summary>
        Public Function Add() As Worksheet
            lista.Add(New Worksheet With {.Name = "Hoja" & (lista.Count + 1)})
            Return lista(lista.Count - 1)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return lista.GetEnumerator()
        End Function
    End Class

    Public Class Worksheet
        Public Name As String
        Public ReadOnly Cells As Range
        Friend Valores As New Dictionary(Of Tuple(Of Integer, Integer), Object)
        Friend Filas, Columnas As Integer

        Public Sub New()
            Cells = New Range(Me, 0, 0)
        End Sub
    End Class

    ' Cells(fila, col) gives the Range of one cell; assigning to Cells(fila, col) sets its value.
    Public Class Range
        Private hoja As Worksheet, fila, col As Integer

        Friend Sub New(h As Worksheet, f As Integer, c As Integer)
            hoja = h : fila = f : col = c
        End Sub

        Default Public Property Item(f As Integer, c As Integer) As Object
            Get
                Return New Range(hoja, f, c)
            End Get
            Set(v As Object)
                CType(Item(f, c), Range).Value = v
            End Set
        End Property

        Public Property Value As Object
            Get
                Dim v As Object = Nothing
                hoja.Valores.TryGetValue(Tuple.Create(fila, col), v)
                Return v
            End Get
            Set(v As Object)
                hoja.Valores(Tuple.Create(fila, col)) = v
                hoja.Filas = Math.Max(hoja.Filas, fila)
                hoja.Columnas = Math.Max(hoja.Columnas, col)
            End Set
        End Property
    End Class

End Namespace
