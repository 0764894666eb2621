Imports System.Drawing.Printing

''' <summary>
''' Print controller for Mono, whose printer Graphics takes page units as points (1/72 inch) where
''' .NET takes hundredths of an inch, the unit of PaperSize.Width that the PrintPage handlers place
''' their text by: without it the right-hand amounts fall off the page. Each page is scaled by
''' 72/100. On .NET the documents keep their own controller.
''' </summary>
Public Class StampaMono
    Inherits StandardPrintController

    Public Shared Sub Usa(ByVal ParamArray documenti() As PrintDocument)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        For Each documento As PrintDocument In documenti
            documento.PrintController = New StampaMono()
        Next
    End Sub

    Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
        Dim grafica As Graphics = MyBase.OnStartPage(document, e)
        grafica.ScaleTransform(0.72F, 0.72F)
        Return grafica
    End Function
End Class
