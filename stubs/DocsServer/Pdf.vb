' Stand-in for the document server: rendering scanned pages is a document renderer's work, so the
' stand-in's PDF is a plain one-page document that lists lines of text.
Imports System.Text

Public Module Pdf

    ''' <summary>
    ''' A valid one-page PDF that shows each line in Helvetica, top to bottom.
    ''' </summary>
    Public Function Write(ByVal lines As IEnumerable(Of String)) As Byte()
        Dim text = String.Concat(lines.Select(Function(line, i) String.Format("BT /F1 12 Tf 72 {0} Td ({1}) Tj ET" & vbLf, 760 - 16 * i,
                                                                               line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)"))))
        Dim objects = {"<< /Type /Catalog /Pages 2 0 R >>",
                       "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                       "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Contents 4 0 R /Resources << /Font << /F1 5 0 R >> >> >>",
                       String.Format("<< /Length {0} >>" & vbLf & "stream" & vbLf & "{1}endstream", text.Length, text),
                       "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>"}
        Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
        Dim offsets As New List(Of Integer)
        For i = 0 To objects.Length - 1
            offsets.Add(pdf.Length)
            pdf.AppendFormat("{0} 0 obj" & vbLf & "{1}" & vbLf & "endobj" & vbLf, i + 1, objects(i))
        Next
        Dim xref = pdf.Length
        pdf.AppendFormat("xref" & vbLf & "0 {0}" & vbLf & "0000000000 65535 f " & vbLf, objects.Length + 1)
        For Each offset In offsets
            pdf.AppendFormat("{0:D10} 00000 n " & vbLf, offset)
        Next
        pdf.AppendFormat("trailer" & vbLf & "<< /Size {0} /Root 1 0 R >>" & vbLf & "startxref" & vbLf & "{1}" & vbLf & "%%EOF" & vbLf, objects.Length + 1, xref)
        ' Latin-1 keeps one byte a character, so the offsets above stay right.
        Return Encoding.GetEncoding(28591).GetBytes(pdf.ToString())
    End Function

End Module
