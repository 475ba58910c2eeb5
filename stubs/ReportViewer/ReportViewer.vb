' Stand-in for Microsoft.Reporting.WinForms (Microsoft.ReportViewer.WinForms.dll): the ReportViewer
' control and LocalReport as FreightUI calls them. It is a renderer stand-in: it lays out no .rdlc
' file; RefreshReport shows each data source handed to it in a grid, and Render("PDF") writes the
' same data as plain text lines into a PDF. Printing is a device: nothing is printed.
Imports System.IO
Imports System.Text

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        ''' <summary>Raised by the toolbar's Refresh button, before the report is shown again.</summary>
        Public Event ReportRefresh As CancelEventHandler
        ''' <summary>Raised by the toolbar's Print button.</summary>
        Public Event Print As ReportPrintEventHandler

        Private ReadOnly _localReport As New LocalReport
        Private ReadOnly _serverReport As New ServerReport
        Private ReadOnly _toolBar As New ToolStrip
        Private ReadOnly _body As New Panel
        Private _showPrintButton As Boolean = True
        Private ReadOnly _printButton As New ToolStripButton("Print")

        Public Sub New()
            _body.Dock = DockStyle.Fill
            _body.AutoScroll = True
            _body.BackColor = SystemColors.Window
            _toolBar.Dock = DockStyle.Top
            _toolBar.GripStyle = ToolStripGripStyle.Hidden
            Dim refreshButton As New ToolStripButton("Refresh")
            AddHandler refreshButton.Click, AddressOf OnRefreshClick
            AddHandler _printButton.Click, AddressOf OnPrintClick
            _toolBar.Items.Add(refreshButton)
            _toolBar.Items.Add(_printButton)
            Controls.Add(_body)
            Controls.Add(_toolBar)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        Public ReadOnly Property ServerReport As ServerReport
            Get
                Return _serverReport
            End Get
        End Property

        Public Property ShowToolBar As Boolean
            Get
                Return _toolBar.Visible
            End Get
            Set(value As Boolean)
                _toolBar.Visible = value
            End Set
        End Property

        Public Property ShowPrintButton As Boolean
            Get
                Return _showPrintButton
            End Get
            Set(value As Boolean)
                _showPrintButton = value
                _printButton.Visible = value
            End Set
        End Property

        ''' <summary>
        ''' ShowFindControls and DocumentMapWidth are only stored and change nothing on screen. The
        ''' public viewer hides its find box or sizes its document map from them.
        ''' </summary>
        Public Property ShowFindControls As Boolean = True
        Public Property DocumentMapWidth As Integer

        Private Sub OnRefreshClick(sender As Object, e As EventArgs)
            Dim args As New CancelEventArgs
            RaiseEvent ReportRefresh(Me, args)
            If Not args.Cancel Then RefreshReport()
        End Sub

        Private Sub OnPrintClick(sender As Object, e As EventArgs)
            ' After raising Print, this stub never reads the arguments' Cancel and prints nothing.
            ' The public viewer goes on to print unless a handler cancels.
            RaiseEvent Print(Me, New ReportPrintEventArgs(New Drawing.Printing.PrinterSettings))
        End Sub

        ''' <summary>Empties the view; the data sources stay until the next RefreshReport.</summary>
        Public Sub Clear()
            ClearBody()
        End Sub

        Private Sub ClearBody()
            For Each c As Control In _body.Controls.Cast(Of Control).ToArray()
                c.Dispose()
            Next
            _body.Controls.Clear()
        End Sub

        ''' <summary>Shows the report name, then a caption and a read-only grid for each data source.</summary>
        Public Sub RefreshReport()
            _body.SuspendLayout()
            ClearBody()
            Dim y As Integer = 4
            Dim title As New Label With {.AutoSize = True, .Location = New Point(4, y),
                .Font = New Font(Font, FontStyle.Bold), .Text = _localReport.DisplayName}
            _body.Controls.Add(title)
            y += title.PreferredHeight + 6
            For Each ds As ReportDataSource In _localReport.DataSources
                Dim caption As New Label With {.AutoSize = True, .Location = New Point(4, y), .Text = ds.Name}
                _body.Controls.Add(caption)
                y += caption.PreferredHeight + 2
                Dim grid As New DataGridView With {
                    .Location = New Point(4, y), .ReadOnly = True, .AllowUserToAddRows = False,
                    .AllowUserToDeleteRows = False, .RowHeadersVisible = False,
                    .BackgroundColor = SystemColors.Window,
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells,
                    .Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right,
                    .Width = Math.Max(100, _body.ClientSize.Width - 8), .Height = 60}
                _body.Controls.Add(grid)
                ' The grid gets the data source's own rows through AsBindable. The public viewer
                ' lays out the .rdlc file instead, so grouping, formatting and expressions in the
                ' report file have no effect here.
                grid.DataSource = LocalReport.AsBindable(ds.Value)
                Dim rowsHeight As Integer = grid.ColumnHeadersHeight + 3
                For Each row As DataGridViewRow In grid.Rows
                    rowsHeight += row.Height
                Next
                grid.Height = Math.Min(Math.Max(rowsHeight, 40), 400)
                y += grid.Height + 8
            Next
            _body.ResumeLayout()
        End Sub
    End Class

    Public Delegate Sub ReportPrintEventHandler(sender As Object, e As ReportPrintEventArgs)

    Public Class ReportPrintEventArgs
        Inherits CancelEventArgs

        Private ReadOnly _printerSettings As Drawing.Printing.PrinterSettings

        Public Sub New(printerSettings As Drawing.Printing.PrinterSettings)
            _printerSettings = printerSettings
        End Sub

        Public ReadOnly Property PrinterSettings As Drawing.Printing.PrinterSettings
            Get
                Return _printerSettings
            End Get
        End Property
    End Class

    Public Class ReportDataSource
        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String
        ''' <summary>A DataTable, DataView, BindingSource or any list of objects.</summary>
        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public Class Warning
        Public Property Code As String
        Public Property Message As String
    End Class

    Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As Encoding, mimeType As String, willSeek As Boolean) As Stream

    Public Class LocalReport
        Private ReadOnly _dataSources As New ReportDataSourceCollection
        Private _displayName As String

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        Public Property ReportEmbeddedResource As String
        Public Property ReportPath As String

        ''' <summary>The report's name: set, or taken from the report file or resource name.</summary>
        Public Property DisplayName As String
            Get
                If Not String.IsNullOrEmpty(_displayName) Then Return _displayName
                Dim source As String = If(ReportPath, ReportEmbeddedResource)
                If String.IsNullOrEmpty(source) Then Return "Report"
                source = source.Replace("\", "/")
                source = source.Substring(source.LastIndexOf("/"c) + 1)
                If source.EndsWith(".rdlc", StringComparison.OrdinalIgnoreCase) Then source = source.Substring(0, source.Length - 5)
                Return source.Substring(source.LastIndexOf("."c) + 1)
            End Get
            Set(value As String)
                _displayName = value
            End Set
        End Property

        ''' <summary>Reports run in the program's own domain here; nothing to set up.</summary>
        Public Sub ExecuteReportInCurrentAppDomain(reportEvidence As Security.Policy.Evidence)
        End Sub

        Public Function Render(format As String, deviceInfo As String) As Byte()
            Return Render(format, deviceInfo, Nothing, Nothing, Nothing, Nothing, Nothing)
        End Function

        ''' <summary>"PDF" gives a PDF holding the data sources as text lines; other formats are not rendered.</summary>
        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String, ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            streams = New String() {}
            warnings = New Warning() {}
            encoding = Nothing
            ' The format is compared case-insensitively, so "pdf" works too. The public
            ' LocalReport also renders formats such as Excel, Word and Image, while here any of
            ' them throws NotSupportedException.
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("The report stand-in renders only PDF, not " & format & ".")
            End If
            mimeType = "application/pdf"
            fileNameExtension = "pdf"
            Return PlainPdf.Write(TextLines())
        End Function

        ''' <summary>Page images (EMF) for printing: a printer is a device, so no page is produced.</summary>
        Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
            ' The createStream callback is never called. The public LocalReport calls it once per
            ' rendered page to get the stream for that page's image, so a caller that prints from
            ' those streams gets no pages here.
            warnings = New Warning() {}
        End Sub

        ''' <summary>The report name, then each data source: its name, its column names and its rows.</summary>
        Private Function TextLines() As List(Of String)
            Dim lines As New List(Of String) From {DisplayName, ""}
            For Each ds As ReportDataSource In _dataSources
                lines.Add(ds.Name)
                Dim list As IList = AsBindable(ds.Value)
                If list Is Nothing Then
                    lines.Add("")
                    Continue For
                End If
                Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(list)
                Dim header As New List(Of String)
                For Each p As PropertyDescriptor In props
                    header.Add(p.Name)
                Next
                lines.Add(String.Join(" | ", header))
                For Each item As Object In list
                    Dim cells As New List(Of String)
                    For Each p As PropertyDescriptor In props
                        Dim v As Object = p.GetValue(item)
                        cells.Add(If(v Is Nothing OrElse TypeOf v Is DBNull, "", If(TypeOf v Is Byte(), "(binary)", v.ToString())))
                    Next
                    lines.Add(String.Join(" | ", cells))
                Next
                lines.Add("")
            Next
            Return lines
        End Function

        ''' <summary>A data source value as a list a grid can show (DataTable, DataView, BindingSource, lists, enumerables).</summary>
        Friend Shared Function AsBindable(value As Object) As IList
            If value Is Nothing Then Return Nothing
            If TypeOf value Is IListSource Then Return DirectCast(value, IListSource).GetList()
            If TypeOf value Is IList Then Return DirectCast(value, IList)
            If TypeOf value Is IEnumerable AndAlso Not TypeOf value Is String Then
                Dim items As New ArrayList
                For Each item As Object In DirectCast(value, IEnumerable)
                    items.Add(item)
                Next
                Return items
            End If
            Return New ArrayList From {value}
        End Function
    End Class

    ''' <summary>Server reports are not used; only the property the designer sets.</summary>
    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    ''' <summary>Writes text lines as a minimal PDF (Courier, A4 landscape, 50 lines a page).</summary>
    Friend NotInheritable Class PlainPdf
        Private Sub New()
        End Sub

        Friend Shared Function Write(lines As List(Of String)) As Byte()
            Const perPage As Integer = 50
            Dim pages As New List(Of String)
            For first As Integer = 0 To Math.Max(lines.Count - 1, 0) Step perPage
                Dim sb As New StringBuilder("BT /F1 8 Tf 30 560 Td 10 TL" & vbLf)
                For i As Integer = first To Math.Min(first + perPage, lines.Count) - 1
                    sb.Append("(" & Escape(lines(i)) & ") Tj T*" & vbLf)
                Next
                sb.Append("ET")
                pages.Add(sb.ToString())
            Next
            ' Objects: 1 catalog, 2 page tree, 3 font, then a page and its content per page.
            Dim objects As New List(Of String)
            Dim kids As New List(Of String)
            For p As Integer = 0 To pages.Count - 1
                kids.Add((4 + 2 * p) & " 0 R")
            Next
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objects.Add("<< /Type /Pages /Kids [" & String.Join(" ", kids) & "] /Count " & pages.Count & " >>")
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier >>")
            For p As Integer = 0 To pages.Count - 1
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 842 595] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
                objects.Add("<< /Length " & pages(p).Length & " >>" & vbLf & "stream" & vbLf & pages(p) & vbLf & "endstream")
            Next
            Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(pdf.Length)
                pdf.Append((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Integer In offsets
                pdf.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return Encoding.ASCII.GetBytes(pdf.ToString())
        End Function

        ''' <summary>PDF string escapes; characters outside printable ASCII become "?".</summary>
        Private Shared Function Escape(s As String) As String
            Dim sb As New StringBuilder
            For Each c As Char In s
                If c = "\"c OrElse c = "("c OrElse c = ")"c Then
                    sb.Append("\"c).Append(c)
                ElseIf AscW(c) >= 32 AndAlso AscW(c) < 127 Then
                    sb.Append(c)
                Else
                    sb.Append("?"c)
                End If
            Next
            Return sb.ToString()
        End Function
    End Class

End Namespace
