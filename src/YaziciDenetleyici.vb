' Works round a Mono printing fault (libgdiplus 6.1): on the printer's page Graphics (PageUnit Display,
' 1/100 inch) lines, boxes and images are turned into points (x 0.72) but text is placed with the raw
' numbers (x 1, so 100/72 too far out), and a string's cell clip is turned twice (so clipped text vanishes).
' Only PageUnit Point leaves both unturned; a 0.72 world scale then makes 1 unit 1/100 inch again for both,
' with the fonts the size the preview shows. The scale is held under a container, so a page's own
' ResetTransform (Form68) goes back to it. The print buttons put this controller on the document.
' It also keeps to the page range chosen in the print dialog: a page before the range is drawn on a
' scratch bitmap, not sent, so the form's row and page counters move on as in a whole print, and the
' range's last page ends the job. The preview has its own controller, so it still shows every page.
Public Class YaziciDenetleyici
    Inherits System.Drawing.Printing.StandardPrintController
    Dim Durum As System.Drawing.Drawing2D.GraphicsContainer
    Dim SayfaNo As Integer ' page of this job (each print button makes a new controller)
    Dim Taslak As New Bitmap(1, 1)

    ' True while the page being laid out comes before the chosen range.
    Private Function AraliktanOnce(ByVal document As System.Drawing.Printing.PrintDocument) As Boolean
        Return document.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.SomePages And SayfaNo < document.PrinterSettings.FromPage
    End Function

    Public Overrides Function OnStartPage(ByVal document As System.Drawing.Printing.PrintDocument, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Graphics
        SayfaNo = SayfaNo + 1
        If AraliktanOnce(document) Then Return Graphics.FromImage(Taslak)
        Dim g As Graphics = MyBase.OnStartPage(document, e)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return g
        g.Transform = New System.Drawing.Drawing2D.Matrix(0.72, 0, 0, 0.72, 0, 0)
        Durum = g.BeginContainer()
        g.PageUnit = GraphicsUnit.Point
        Return g
    End Function

    Public Overrides Sub OnEndPage(ByVal document As System.Drawing.Printing.PrintDocument, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        If AraliktanOnce(document) Then
            e.Graphics.Dispose()
            Exit Sub
        End If
        If Durum IsNot Nothing Then e.Graphics.EndContainer(Durum)
        Durum = Nothing
        MyBase.OnEndPage(document, e)
        If document.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.SomePages And SayfaNo >= document.PrinterSettings.ToPage Then e.HasMorePages = False
    End Sub
End Class
