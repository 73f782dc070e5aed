''' <summary>
''' Printer controller for the reports' Imprimir. Under Mono a printed page places text at one point
''' per unit while lines and images take 1/100 inch, so each page is drawn in points scaled by 0.72;
''' on .NET the page is left untouched. Mono hands the same Graphics to every page, so the
''' Transform is set rather than compounded.
''' </summary>
Public Class ControladorImpresion
    Inherits System.Drawing.Printing.StandardPrintController

    Public Overrides Function OnStartPage(ByVal document As System.Drawing.Printing.PrintDocument, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Graphics
        Dim g = MyBase.OnStartPage(document, e)
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            g.PageUnit = GraphicsUnit.Point
            g.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
        End If
        Return g
    End Function

End Class
