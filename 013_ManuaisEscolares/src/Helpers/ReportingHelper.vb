Imports System.IO
Imports System.Text

''' <summary>
''' The printable error list: a plain PDF of the text, one line of the text a line of the page,
''' under the title when one is given.
''' </summary>
Public Module ReportingHelper

    ''' <summary>
    ''' Sixty lines fit a page. The first baseline is at y=800 and each line steps down 12 points,
    ''' so the 60th line sits at 800 - 59*12 = 92, still inside the 842-point page height set in
    ''' MediaBox.
    ''' </summary>
    Private Const LinhasPorPagina As Integer = 60

    ''' <summary>
    ''' Writes the PDF by hand. Objects are serialized in numbering order, each byte offset is
    ''' recorded for the xref table, and the stream is rewound before it is returned.
    ''' </summary>
    Public Function GeraRelatorioErrosSimples(ByVal texto As String, ByVal titulo As String) As Stream
        Dim linhas As New List(Of String)
        ' A blank or Nothing title adds nothing. Otherwise the title and an empty line open the
        ' first page.
        If Trim(titulo) <> "" Then linhas.Add(titulo) : linhas.Add("")
        ' CR is dropped so CRLF and LF text split into the same lines. Nothing or empty text still
        ' gives one empty line.
        linhas.AddRange((If(texto, "")).Replace(vbCr, "").Split(ControlChars.Lf))
        ' For example, 125 lines give Ceiling(125/60) = 3 pages of 60, 60 and 5 lines. The Max
        ' keeps at least one page.
        Dim paginas = Enumerable.Range(0, Math.Max(1, CInt(Math.Ceiling(linhas.Count / LinhasPorPagina)))).
            Select(Function(p) linhas.Skip(p * LinhasPorPagina).Take(LinhasPorPagina).ToList()).ToList()

        ' Objects: 1 catalog, 2 pages, 3 font, then a page and its content for each page.
        Dim objetos As New List(Of String)
        objetos.Add("<< /Type /Catalog /Pages 2 0 R >>")
        ' Page i is object 4+2i and its content stream 5+2i, matching the order the loop below
        ' adds them; two pages give Kids [4 0 R 6 0 R].
        objetos.Add("<< /Type /Pages /Kids [" & String.Join(" ", paginas.Select(Function(p, i) (4 + 2 * i) & " 0 R")) & "] /Count " & paginas.Count & " >>")
        objetos.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
        For i As Integer = 0 To paginas.Count - 1
            ' Begins text with font F1 at 10 points, first line at (40,800) and a 12-point
            ' leading, so T* moves to the next line.
            Dim conteudo As New StringBuilder("BT /F1 10 Tf 40 800 Td 12 TL" & vbLf)
            For Each linha In paginas(i)
                ' Backslash is escaped first so the backslashes added before parentheses are not
                ' doubled.
                conteudo.Append("(" & linha.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
            Next
            conteudo.Append("ET")
            objetos.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * i) & " 0 R >>")
            ' Length counts code-page-1252 bytes, the same encoding escrever writes with, so it
            ' matches the stream's bytes.
            objetos.Add("<< /Length " & Encoding.GetEncoding(1252).GetByteCount(conteudo.ToString()) & " >>" & vbLf & "stream" & vbLf & conteudo.ToString() & vbLf & "endstream")
        Next

        Dim pdf As New MemoryStream
        Dim escrever = Sub(s As String)
                           Dim b = Encoding.GetEncoding(1252).GetBytes(s)
                           pdf.Write(b, 0, b.Length)
                       End Sub
        escrever("%PDF-1.4" & vbLf)
        Dim posicoes As New List(Of Long)
        For i As Integer = 0 To objetos.Count - 1
            ' The offset is taken before the object is written, so entry i of the xref points at
            ' object i+1.
            posicoes.Add(pdf.Position)
            escrever((i + 1) & " 0 obj" & vbLf & objetos(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref = pdf.Position
        ' Entry 0 is the head of the free list and every entry is 20 bytes, so the table has one
        ' more entry than there are objects.
        escrever("xref" & vbLf & "0 " & (objetos.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
        For Each p In posicoes
            escrever(p.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        escrever("trailer" & vbLf & "<< /Size " & (objetos.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
        ' Rewound so the caller reads from the %PDF header.
        pdf.Position = 0
        Return pdf
    End Function

End Module
