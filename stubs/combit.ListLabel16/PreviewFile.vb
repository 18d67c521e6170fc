' Part of the List & Label 16 stand-in (see ListLabel.vb): a preview file that Print wrote. Pages are
' separated by a form feed; ConvertTo writes them as a plain PDF (Helvetica, A4, text only).
Imports System.IO
Imports System.Text

Public Class PreviewFile
    Implements IDisposable

    Private Const PAGE_BREAK As Char = ChrW(12)
    Private Const LINES_PER_PAGE As Integer = 60
    Private Const CHARS_PER_LINE As Integer = 105

    Private ReadOnly _path As String
    Private ReadOnly _readOnly As Boolean

    ''' <summary>
    ''' The path may leave out the extension .ll.
    ''' </summary>
    Public Sub New(ByVal path As String, Optional ByVal [readOnly] As Boolean = False)
        _path = If(IO.Path.HasExtension(path), path, path & ".ll")
        _readOnly = [readOnly]
        If Not File.Exists(_path) Then Throw New ListLabelException("Preview file not found: " & _path)
    End Sub

    ''' <summary>
    ''' Adds the pages of another preview file to this one.
    ''' </summary>
    Public Sub Append(ByVal other As PreviewFile)
        If _readOnly Then Throw New ListLabelException("Preview file is read-only: " & _path)
        File.AppendAllText(_path, PAGE_BREAK & File.ReadAllText(other._path, Encoding.UTF8), Encoding.UTF8)
    End Sub

    Public Sub ConvertTo(ByVal pdfPath As String)
        Dim pages As New List(Of List(Of String))
        For Each section As String In File.ReadAllText(_path, Encoding.UTF8).Split(PAGE_BREAK)
            Dim lines As New List(Of String)
            For Each line As String In section.TrimEnd(ChrW(10)).Split(ChrW(10))
                Do
                    lines.Add(line.Substring(0, Math.Min(line.Length, CHARS_PER_LINE)))
                    line = line.Substring(Math.Min(line.Length, CHARS_PER_LINE))
                Loop While line.Length > 0
            Next
            For first As Integer = 0 To lines.Count - 1 Step LINES_PER_PAGE
                pages.Add(lines.GetRange(first, Math.Min(LINES_PER_PAGE, lines.Count - first)))
            Next
        Next
        File.WriteAllBytes(pdfPath, Pdf(pages))
    End Sub

    ''' <summary>
    ''' A PDF 1.4 file: catalog, page tree, one font, and a page with an uncompressed text stream for
    ''' each page of lines.
    ''' </summary>
    Private Shared Function Pdf(ByVal pages As List(Of List(Of String))) As Byte()
        Dim latin1 As Encoding = Encoding.GetEncoding("iso-8859-1")
        Dim objects As New List(Of Byte())
        Dim kids As New StringBuilder
        For i As Integer = 0 To pages.Count - 1
            kids.Append((4 + 2 * i).ToString & " 0 R ")
        Next
        objects.Add(latin1.GetBytes("<< /Type /Catalog /Pages 2 0 R >>"))
        objects.Add(latin1.GetBytes("<< /Type /Pages /Kids [" & kids.ToString & "] /Count " & pages.Count.ToString & " >>"))
        objects.Add(latin1.GetBytes("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"))
        For i As Integer = 0 To pages.Count - 1
            Dim text As New StringBuilder("BT /F1 9 Tf 12 TL 40 800 Td" & vbLf)
            For Each line As String In pages(i)
                text.Append("(" & line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
            Next
            text.Append("ET")
            Dim stream() As Byte = latin1.GetBytes(text.ToString)
            objects.Add(latin1.GetBytes("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * i).ToString & " 0 R >>"))
            objects.Add(latin1.GetBytes("<< /Length " & stream.Length.ToString & " >>" & vbLf & "stream" & vbLf).Concat(stream).Concat(latin1.GetBytes(vbLf & "endstream")).ToArray())
        Next

        Using output As New MemoryStream
            Dim write = Sub(s As String)
                            Dim b() As Byte = latin1.GetBytes(s)
                            output.Write(b, 0, b.Length)
                        End Sub
            Dim offsets As New List(Of Long)
            write("%PDF-1.4" & vbLf)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(output.Position)
                write((i + 1).ToString & " 0 obj" & vbLf)
                output.Write(objects(i), 0, objects(i).Length)
                write(vbLf & "endobj" & vbLf)
            Next
            Dim xref As Long = output.Position
            write("xref" & vbLf & "0 " & (objects.Count + 1).ToString & vbLf & "0000000000 65535 f " & vbLf)
            For Each offset As Long In offsets
                write(offset.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            write("trailer" & vbLf & "<< /Size " & (objects.Count + 1).ToString & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref.ToString & vbLf & "%%EOF" & vbLf)
            Return output.ToArray()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

End Class
