' SKELETON placeholder for Excel interop, replaced by stubs/Excel
Namespace Global.Microsoft.Office.Interop.Excel
    Public Class Application
        Public Workbooks As New Workbooks
        Public Sub Quit()
        End Sub
    End Class
    Public Class Workbooks
        Public Function Open(ByVal p As String) As Workbook
            Return New Workbook
        End Function
        Public Function Add() As Workbook
            Return New Workbook
        End Function
    End Class
    Public Class Workbook
        Public Worksheets As New System.Collections.Generic.List(Of Worksheet)
        Public Sub Close()
        End Sub
        Public Sub SaveAs(ByVal p As String)
        End Sub
    End Class
    Public Class Worksheet
        Public Name As String
        Public Cells(100, 100) As Object
    End Class
End Namespace
