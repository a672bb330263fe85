' Stand-in for FastReport's Report (WinForms edition). No renderer: Load reads the .frx (title, tables,
' columns, parameters); Show/Design open a window and Print prints the title, the parameter values and
' the rows of each registered table the .frx names, as plain text. With no such printer on this machine,
' Print writes that text to <temp folder>\<report name>.txt.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Xml.Linq
Imports FastReport.Data

Namespace FastReport
    ''' <summary>
    ''' Unlike FastReport, no bands, expressions or page layout are read from the .frx. Every output
    ''' is the same monospaced listing that Lines builds, with one line per parameter and one padded
    ''' row per data row.
    ''' </summary>
    Public Class Report
        Implements IDisposable

        Private FileName As String = ""
        Private Title As String = ""
        Private ReadOnly Tables As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly Sources As New List(Of DataSourceBase)
        Private ReadOnly Parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Property PrintSettings As New PrintSettings

        Public Sub Load(ByVal path As String)
            If Not File.Exists(path) Then path = path.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Dim root = XDocument.Load(path).Root
            FileName = IO.Path.GetFileNameWithoutExtension(path)
            Title = If(CStr(root.Attribute("ReportInfo.Name")), FileName)
            For Each t In root.Descendants("TableDataSource").Where(Function(x) CStr(x.Attribute("Enabled")) <> "false")
                Tables(CStr(t.Attribute("Name"))) = t.Elements("Column").Select(Function(c) CStr(c.Attribute("Name"))).ToList()
            Next
            For Each p In root.Descendants("Parameter")
                Parameters(CStr(p.Attribute("Name"))) = CStr(p.Attribute("Value"))
            Next
        End Sub

        Public Sub RegisterData(ByVal data As DataSet)
            For Each t As DataTable In data.Tables
                Sources.Add(New DataSourceBase(t, Tables.ContainsKey(t.TableName)))
            Next
        End Sub

        Public Function GetDataSource(ByVal name As String) As DataSourceBase
            Return Sources.FirstOrDefault(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Sub SetParameterValue(ByVal complexName As String, ByVal value As Object)
            Parameters(complexName) = value
        End Sub

        ' The text both the window and the printer get.
        Private Function Lines() As List(Of String)
            Dim l As New List(Of String) From {Title, New String("="c, Title.Length)}
            For Each p In Parameters
                l.Add(p.Key & " : " & Convert.ToString(p.Value))
            Next
            For Each s In Sources.Where(Function(x) x.Enabled)
                Dim named As List(Of String) = Nothing
                Tables.TryGetValue(s.Name, named)
                Dim cols = s.Table.Columns.Cast(Of DataColumn)().ToList()
                ' Columns follow the .frx's column list, skipping names the table lacks, rather
                ' than any band layout FastReport would print.
                If named IsNot Nothing AndAlso named.Count > 0 Then cols = named.Where(Function(n) s.Table.Columns.Contains(n)).Select(Function(n) s.Table.Columns(n)).ToList()
                Dim cells = s.Table.Rows.Cast(Of DataRow)().Select(Function(r) cols.Select(Function(c) If(TypeOf r(c) Is Byte(), "(image)", Convert.ToString(r(c)))).ToArray()).ToList()
                Dim w = cols.Select(Function(c, i) Math.Min(40, Math.Max(c.ColumnName.Length, cells.Select(Function(r) r(i).Length).DefaultIfEmpty(0).Max()))).ToArray()
                l.Add("")
                l.Add("[" & s.Name & "] " & cells.Count & " ligne(s)")
                l.Add(String.Join(" | ", cols.Select(Function(c, i) c.ColumnName.PadRight(w(i)))))
                For Each r In cells
                    l.Add(String.Join(" | ", r.Select(Function(v, i) v.Replace(vbCr, " ").Replace(vbLf, " ").PadRight(w(i)))))
                Next
            Next
            Return l
        End Function

        Public Sub Show()
            Using f As New Form With {.Name = "PreviewForm", .Text = Title, .Size = New Size(900, 600), .StartPosition = FormStartPosition.CenterScreen}
                f.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill,
                                                 .Font = New Font(FontFamily.GenericMonospace, 9), .Text = String.Join(vbCrLf, Lines())})
                f.ShowDialog()
            End Using
        End Sub

        Public Sub Design()
            ' This only opens the same text preview, where FastReport opens its report designer.
            Show()
        End Sub

        Public Sub Print()
            Dim text = Lines()
            Dim installed As New List(Of String)
            Try
                installed = PrinterSettings.InstalledPrinters.Cast(Of String)().ToList()
            Catch ex As Exception
            End Try
            If installed.Count = 0 OrElse (PrintSettings.Printer <> "" AndAlso Not installed.Contains(PrintSettings.Printer)) Then
                File.WriteAllLines(Path.Combine(Path.GetTempPath(), If(FileName = "", "Report", FileName) & ".txt"), text)
                Return
            End If
            Dim ps As New PrinterSettings
            If PrintSettings.Printer <> "" Then ps.PrinterName = PrintSettings.Printer
            If PrintSettings.ShowDialog Then
                Using d As New PrintDialog With {.PrinterSettings = ps}
                    If d.ShowDialog() <> DialogResult.OK Then Return
                End Using
            End If
            Dim i = 0
            Using doc As New PrintDocument With {.PrinterSettings = ps, .DocumentName = Title}
                AddHandler doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                              Using fnt As New Font(FontFamily.GenericMonospace, 8)
                                                  Dim y As Single = e.MarginBounds.Top
                                                  While i < text.Count AndAlso y + fnt.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                                                      e.Graphics.DrawString(text(i), fnt, Brushes.Black, e.MarginBounds.Left, y)
                                                      y += fnt.GetHeight(e.Graphics)
                                                      i += 1
                                                  End While
                                              End Using
                                              e.HasMorePages = i < text.Count
                                          End Sub
                doc.Print()
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sources.Clear()
            Parameters.Clear()
        End Sub
    End Class

    Public Class PrintSettings
        Public Property ShowDialog As Boolean = True
        Public Property Printer As String = ""
    End Class
End Namespace
