' Stand-in for the ReportViewer assembly (Microsoft.Reporting.WinForms): the plain documents it renders.
' Each line comes in with its cells separated by tabs.
Namespace Microsoft.Reporting.WinForms

    Friend Module PlainDocument
        Private Const LinesPerPage As Integer = 50
        Private Const LineWidth As Integer = 150

        ''' <summary>"Excel": tab-separated UTF-8 text with a byte order mark.</summary>
        Function ToText(ByVal lines As List(Of String)) As Byte()
            ' "Excel" here is UTF-8 tab-separated text with a byte order mark. The real
            ' ReportViewer renders "Excel" as a binary Excel workbook.
            Dim enc As New UTF8Encoding(True)
            Return enc.GetPreamble().Concat(enc.GetBytes(String.Join(vbCrLf, lines) & vbCrLf)).ToArray()
        End Function

        ''' <summary>"PDF": landscape A4 pages of Helvetica text lines, cells separated by " | ".</summary>
        Function ToPdf(ByVal lines As List(Of String)) As Byte()
            ' The real renderer lays out the report's own design. This PDF prints only the
            ' parameters and rows as text lines, cut every 150 characters, 50 lines per page.
            Dim wrapped As New List(Of String)
            For Each line As String In lines
                Dim t As String = line.Replace(vbTab, " | ")
                Do
                    wrapped.Add(If(t.Length > LineWidth, t.Substring(0, LineWidth), t))
                    t = If(t.Length > LineWidth, t.Substring(LineWidth), "")
                Loop While t <> ""
            Next
            Dim pages As Integer = Math.Max(1, (wrapped.Count + LinesPerPage - 1) \ LinesPerPage)
            Dim kids As String = String.Join(" ", Enumerable.Range(0, pages).Select(Function(p) (4 + 2 * p) & " 0 R"))
            Dim objs As New List(Of String) From {
                "<< /Type /Catalog /Pages 2 0 R >>",
                "<< /Type /Pages /Kids [" & kids & "] /Count " & pages & " >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"}
            For p As Integer = 0 To pages - 1
                Dim content As New StringBuilder("BT /F1 8 Tf 10 TL 36 559 Td" & vbLf)
                For Each line As String In wrapped.Skip(p * LinesPerPage).Take(LinesPerPage)
                    content.Append("(" & Escape(line) & ") Tj T*" & vbLf)
                Next
                content.Append("ET")
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 842 595] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
                objs.Add("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content.ToString() & vbLf & "endstream")
            Next
            Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To objs.Count - 1
                offsets.Add(pdf.Length)
                pdf.Append((i + 1) & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Integer In offsets
                pdf.Append(o.ToString("D10") & " 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return Encoding.ASCII.GetBytes(pdf.ToString())
        End Function

        ''' <summary>A PDF string literal in WinAnsi: Latin-1 letters (æ, ø, å) as octal escapes, others as "?".</summary>
        Private Function Escape(ByVal s As String) As String
            Dim sb As New StringBuilder()
            For Each c As Char In s
                Dim code As Integer = AscW(c)
                If c = "\"c OrElse c = "("c OrElse c = ")"c Then
                    sb.Append("\"c).Append(c)
                ElseIf code >= 32 AndAlso code < 127 Then
                    sb.Append(c)
                ElseIf code >= 160 AndAlso code < 256 Then
                    sb.Append("\" & Convert.ToString(code, 8))
                ElseIf code < 32 Then
                    sb.Append(" "c)
                Else
                    sb.Append("?"c)
                End If
            Next
            Return sb.ToString()
        End Function
    End Module

End Namespace
