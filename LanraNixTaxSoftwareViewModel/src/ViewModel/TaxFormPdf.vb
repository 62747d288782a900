' TaxFormPdf: the one PDF writer every PrintTax* class draws its forms with. Laser (blank) paper gets
' the form name, copy, box lines and labels; pre-printed paper gets the values alone at the same places.
' Offsets are in points (12 to a line), down and right positive.
Imports System
Imports System.Collections.Generic
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Namespace ViewModel
    Friend NotInheritable Class TaxFormPdf
        Private Const Margin As Single = 36, BoxH As Single = 22, Half As Single = 270
        Private ReadOnly _doc As Document
        Private ReadOnly _writer As PdfWriter
        Private ReadOnly _font As BaseFont = BaseFont.CreateFont(BaseFont.HELVETICA, BaseFont.WINANSI, False)
        Private ReadOnly _perPage As Integer
        Private ReadOnly _laser As Boolean
        Private ReadOnly _dx As Single, _dy As Single
        Private _slot As Integer

        Public Sub New(path As String, perPage As Integer, laser As Boolean, offsetDown As Single, offsetRight As Single, landscape As Boolean)
            _doc = New Document(If(landscape, PageSize.Letter.Rotate(), PageSize.Letter))
            _writer = PdfWriter.GetInstance(_doc, New FileStream(path, FileMode.Create))
            _perPage = Math.Max(1, perPage)
            _laser = laser
            _dx = offsetRight : _dy = offsetDown
            _doc.Open()
        End Sub

        ''' <summary>Draws one form: the title line, a left column of fixed blocks and a right column of boxes,
        ''' each block a label and its value lines.</summary>
        Public Sub AddForm(title As String, copy As String, left As IList(Of KeyValuePair(Of String, String)), boxes As IList(Of KeyValuePair(Of String, String)))
            If _slot = _perPage Then _doc.NewPage() : _slot = 0
            Dim height = _doc.PageSize.Height / _perPage
            Dim top = _doc.PageSize.Height - _slot * height - Margin / _perPage
            Dim width = _doc.PageSize.Width - 2 * Margin
            Dim cb = _writer.DirectContent
            If _laser Then Label(cb, title & "   " & copy, Margin, top - 10, 9)
            Dim y = top - 14
            For Each b In left
                Block(cb, b, Margin, y, Half, If(b.Value.Contains(vbLf), BoxH * 2, BoxH))
                y -= If(b.Value.Contains(vbLf), BoxH * 2, BoxH)
            Next
            Dim colW = (width - Half) / 2, i = 0
            For Each b In boxes
                Dim bw = If(b.Value.Length > 24, width - Half, colW)
                If bw > colW AndAlso i Mod 2 = 1 Then i += 1
                Block(cb, b, Margin + Half + (i Mod 2) * colW, top - 14 - (i \ 2) * BoxH, bw, BoxH)
                i += If(bw > colW, 2, 1)
            Next
            _slot += 1
        End Sub

        Private Sub Block(cb As PdfContentByte, b As KeyValuePair(Of String, String), x As Single, y As Single, w As Single, h As Single)
            If _laser Then
                cb.SetLineWidth(0.5F) : cb.Rectangle(x, y - h, w, h) : cb.Stroke()
                Label(cb, b.Key, x + 2, y - 6, 5.5F)
            End If
            Dim line = 0
            For Each v In b.Value.Split(ControlChars.Lf)
                If v <> "" Then Label(cb, v, x + 4 + _dx, y - 14 - line * 9 - _dy, 8)
                line += 1
            Next
        End Sub

        Private Sub Label(cb As PdfContentByte, text As String, x As Single, y As Single, size As Single)
            cb.BeginText()
            cb.SetFontAndSize(_font, size)
            cb.ShowTextAligned(PdfContentByte.ALIGN_LEFT, text, x, y, 0)
            cb.EndText()
        End Sub

        Public Sub Close()
            If _slot = 0 Then _doc.NewPage() : _writer.PageEmpty = False
            _doc.Close()
        End Sub
    End Class
End Namespace
