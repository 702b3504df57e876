' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer renderer, which no registry serves).
' It reads the embedded report definition, refuses a parameter the definition does not declare,
' shows the parameter values and the rows of each bound data source as plain text, renders that
' text as a plain PDF and prints it through a PrintDocument.
Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports System.Xml.Linq

Public Enum ZoomMode
    FullPage
    PageWidth
    Percent
End Enum

Public Class ReportParameter
    Public Property Name As String
    Public Property Value As String

    Public Sub New(name As String, value As String)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class LocalReport
    Public ReadOnly Property DataSources As New List(Of ReportDataSource)
    Public Property ReportEmbeddedResource As String
    Public Property EnableExternalImages As Boolean
    Friend ReadOnly Parameters As New List(Of ReportParameter)

    Private Function DeclaredParameters() As List(Of String)
        Dim names As New List(Of String)
        For Each asm In AppDomain.CurrentDomain.GetAssemblies()
            If asm.IsDynamic Then Continue For
            Dim s As Stream = asm.GetManifestResourceStream(ReportEmbeddedResource)
            If s Is Nothing Then Continue For
            Using s
                For Each p In XDocument.Load(s).Descendants()
                    If p.Name.LocalName = "ReportParameter" Then names.Add(p.Attribute("Name").Value)
                Next
            End Using
            Return names
        Next
        Throw New InvalidOperationException("The report definition '" & ReportEmbeddedResource & "' has not been specified")
    End Function

    Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
        Dim declared = DeclaredParameters()
        For Each p In parameters
            If Not declared.Contains(p.Name) Then
                Throw New ArgumentException("An attempt was made to set a report parameter '" & p.Name & "' that is not defined in this report.")
            End If
            Me.Parameters.RemoveAll(Function(x) x.Name = p.Name)
            Me.Parameters.Add(p)
        Next
    End Sub

    ''' <summary>The report as plain text: the parameters, then the rows of each data source.</summary>
    Public Function ToText() As String
        Dim sb As New StringBuilder()
        For Each p In Parameters
            sb.AppendLine(p.Name & " : " & p.Value)
        Next
        For Each ds In DataSources
            sb.AppendLine()
            sb.AppendLine("[" & ds.Name & "]")
            Dim rows = TryCast(ds.Value, IEnumerable)
            If rows Is Nothing Then Continue For
            For Each item In rows
                Dim view = TryCast(item, DataRowView)
                If view Is Nothing Then
                    sb.AppendLine(Convert.ToString(item))
                    Continue For
                End If
                Dim cells As New List(Of String)
                For Each col As DataColumn In view.Row.Table.Columns
                    If col.DataType IsNot GetType(Byte()) Then cells.Add(Convert.ToString(view(col.ColumnName)))
                Next
                sb.AppendLine(String.Join(" | ", cells))
            Next
        Next
        Return sb.ToString()
    End Function

    Public Function Render(format As String, deviceInfo As String) As Byte()
        ' Only PDF is rendered in this stub and any other format throws NotSupportedException,
        ' unlike the real LocalReport.Render, which also exports formats such as Excel, Word and
        ' Image.
        If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
            Throw New NotSupportedException(format)
        End If
        Dim lines = ToText().Replace(vbCr, "").Split(ControlChars.Lf)
        ' The PDF is one page of the plain text from ToText, so long text runs off the bottom,
        ' unlike the real renderer, which lays out the report definition over as many pages as
        ' needed.
        Dim content As New StringBuilder("BT /F1 10 Tf 12 TL 40 800 Td" & vbLf)
        For Each line In lines
            content.Append("(" & line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") '" & vbLf)
        Next
        content.Append("ET")
        Dim enc = Encoding.GetEncoding(1252)
        Dim body = enc.GetBytes(content.ToString())
        Dim objects As String() = {
            "<< /Type /Catalog /Pages 2 0 R >>",
            "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
            "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 5 0 R >> >> /Contents 4 0 R >>",
            Nothing,
            "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"}
        Using ms As New MemoryStream()
            Dim offsets As New List(Of Long)
            Dim write = Sub(s As String)
                            Dim b = enc.GetBytes(s)
                            ms.Write(b, 0, b.Length)
                        End Sub
            write("%PDF-1.4" & vbLf)
            For i = 0 To objects.Length - 1
                offsets.Add(ms.Position)
                If objects(i) Is Nothing Then
                    write((i + 1) & " 0 obj" & vbLf & "<< /Length " & body.Length & " >>" & vbLf & "stream" & vbLf)
                    ms.Write(body, 0, body.Length)
                    write(vbLf & "endstream" & vbLf & "endobj" & vbLf)
                Else
                    write((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
                End If
            Next
            Dim xref = ms.Position
            write("xref" & vbLf & "0 " & (objects.Length + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                write(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            write("trailer" & vbLf & "<< /Size " & (objects.Length + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return ms.ToArray()
        End Using
    End Function
End Class

Public Class ReportViewer
    Inherits UserControl

    Public ReadOnly Property LocalReport As New LocalReport
    Public Property ZoomMode As ZoomMode = ZoomMode.Percent
    Public Property ZoomPercent As Integer = 100
    ''' <summary>
    ''' These Show* properties default to False here and only hold their value, unlike the real
    ''' ReportViewer, which shows its toolbar by default.
    ''' </summary>
    Public Property ShowBackButton As Boolean
    Public Property ShowContextMenu As Boolean
    Public Property ShowCredentialPrompts As Boolean
    Public Property ShowDocumentMapButton As Boolean
    Public Property ShowExportButton As Boolean
    Public Property ShowFindControls As Boolean
    Public Property ShowPageNavigationControls As Boolean
    Public Property ShowParameterPrompts As Boolean
    Public Property ShowPrintButton As Boolean
    Public Property ShowProgress As Boolean
    Public Property ShowPromptAreaButton As Boolean
    Public Property ShowRefreshButton As Boolean
    Public Property ShowStopButton As Boolean
    Public Property ShowToolBar As Boolean
    Public Property ShowZoomControl As Boolean

    Private ReadOnly _text As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .WordWrap = False}
    Private ReadOnly _picture As New PictureBox With {.Dock = DockStyle.Top, .Height = 0, .SizeMode = PictureBoxSizeMode.Zoom}

    Public Sub New()
        Controls.Add(_text)
        Controls.Add(_picture)
    End Sub

    ''' <summary>
    ''' In this stub, refreshing just fills a text box. With EnableExternalImages it also loads a
    ''' picture from any parameter whose value is a .jpg or .png path, not from images the report
    ''' definition refers to.
    ''' </summary>
    Public Sub RefreshReport()
        _text.Text = LocalReport.ToText()
        _picture.Image = Nothing
        _picture.Height = 0
        If Not LocalReport.EnableExternalImages Then Return
        For Each p In LocalReport.Parameters
            Dim path = If(p.Value, "").Replace("\", "/").Replace("//", "/")
            If (path.EndsWith(".jpg") OrElse path.EndsWith(".png")) AndAlso File.Exists(path) Then
                Try
                    Using s As New FileStream(path, FileMode.Open, FileAccess.Read)
                        _picture.Image = New Bitmap(Image.FromStream(s))
                    End Using
                    _picture.Height = 96
                Catch ex As ArgumentException
                    ' not a picture: the text still shows the path
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' This prints the plain text lines in the control's font, unlike the real PrintDialog, which
    ''' prints the rendered report pages.
    ''' </summary>
    Public Function PrintDialog() As DialogResult
        Dim lines = LocalReport.ToText().Replace(vbCr, "").Split(ControlChars.Lf)
        Using doc As New PrintDocument(), dlg As New PrintDialog With {.Document = doc, .UseEXDialog = True}
            Dim result = dlg.ShowDialog(Me)
            If result <> DialogResult.OK Then Return result
            Dim index = 0
            AddHandler doc.PrintPage, Sub(sender, e)
                                          Dim y As Single = e.MarginBounds.Top
                                          While index < lines.Length AndAlso y < e.MarginBounds.Bottom
                                              e.Graphics.DrawString(lines(index), Font, Brushes.Black, e.MarginBounds.Left, y)
                                              y += Font.GetHeight(e.Graphics)
                                              index += 1
                                          End While
                                          e.HasMorePages = index < lines.Length
                                      End Sub
            doc.Print()
            Return result
        End Using
    End Function
End Class
