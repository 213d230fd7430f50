' Stand-in for the report renderer (Microsoft.Reporting.WinForms), which is not to be had here. It is
' a plain stand-in, not a renderer: it reads the embedded .rdlc's parameters, data sets and fields,
' and lays the parameter values and the rows of the main data set (the one its body lists) out as
' text lines, a fixed number a page. Render gives that whole text's bytes whatever the format.
Imports System.Drawing.Printing
Imports System.Linq
Imports System.Xml.Linq

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class Warning
    End Class

    Public Class ReportParameter
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    ''' <summary>
    ''' Lacks the real class's constructor taking a name and a value, so both must be set through
    ''' the properties.
    ''' </summary>
    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Const LinesPerPage As Integer = 40

        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean
        Friend ReadOnly Pages As New List(Of List(Of String))
        Private ReadOnly values As New Dictionary(Of String, String)

        Private Function Definition() As XElement
            Using stream As IO.Stream = GetType(LocalReport).Assembly.GetManifestResourceStream(ReportEmbeddedResource)
                If stream Is Nothing Then Throw New InvalidOperationException("Rapport introuvable : " & ReportEmbeddedResource)
                Return XElement.Load(stream)
            End Using
        End Function

        Private Shared Function Named(ByVal root As XElement, ByVal element As String) As IEnumerable(Of XElement)
            Return root.Descendants().Where(Function(x) x.Name.LocalName = element)
        End Function

        ''' <summary>
        ''' Refuses, as the real one does, a parameter that the report does not declare.
        ''' </summary>
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            Dim declared As List(Of String) = Named(Definition(), "ReportParameter").Select(Function(x) x.@Name).ToList()
            For Each p As ReportParameter In parameters
                If Not declared.Contains(p.Name) Then
                    Throw New ArgumentException("Le paramètre '" & p.Name & "' n'existe pas dans " & ReportEmbeddedResource)
                End If
                values(p.Name) = p.Value
            Next
        End Sub

        Public Function GetTotalPages() As Integer
            Return Pages.Count
        End Function

        ''' <summary>
        ''' Lays out the declared parameters, then the fields of the main data set, a line a row.
        ''' </summary>
        Friend Sub Build()
            Dim report As XElement = Definition()
            Dim lines As New List(Of String)
            For Each p As XElement In Named(report, "ReportParameter")
                Dim value As String = Nothing
                values.TryGetValue(p.@Name, value)
                lines.Add(p.@Name & " : " & value)
            Next
            Dim main As String = Named(Named(report, "Body").First(), "DataSetName").First().Value
            Dim fields As List(Of String) = Named(Named(report, "DataSet").First(Function(x) x.@Name = main), "Field").Select(Function(x) x.@Name).ToList()
            lines.Add("")
            lines.Add(String.Join(" | ", fields))
            Dim source As ReportDataSource = DataSources.FirstOrDefault(Function(d) d.Name = main)
            If source IsNot Nothing AndAlso source.Value IsNot Nothing Then
                ' A DataTable, which the real viewer takes as a source, is not IEnumerable, so the
                ' cast fails; a DataView or a list of objects is needed.
                For Each item As Object In CType(source.Value, IEnumerable)
                    Dim props As ComponentModel.PropertyDescriptorCollection = ComponentModel.TypeDescriptor.GetProperties(item)
                    lines.Add(String.Join(" | ", fields.Select(Function(f) Convert.ToString(props(f).GetValue(item)))))
                Next
            End If
            Pages.Clear()
            For i As Integer = 0 To lines.Count - 1 Step LinesPerPage
                Pages.Add(lines.GetRange(i, Math.Min(LinesPerPage, lines.Count - i)))
            Next
        End Sub

        ''' <summary>
        ''' Uses the pages of the last Build, so it gives no bytes until RefreshReport has run,
        ''' whereas the real LocalReport.Render processes the report itself.
        ''' </summary>
        Public Function Render(ByVal format As String, ByVal deviceInfo As String, ByRef mimeType As String, ByRef encoding As String, ByRef fileNameExtension As String, ByRef streams() As String, ByRef warnings() As Warning) As Byte()
            mimeType = "text/plain"
            encoding = "utf-8"
            fileNameExtension = "txt"
            streams = New String() {}
            warnings = New Warning() {}
            Return Text.Encoding.UTF8.GetBytes(String.Join(Environment.NewLine, Pages.SelectMany(Function(p) p)))
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        ''' <summary>
        ''' These flags are only stored; nothing is drawn for them to show or hide.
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
        Private _currentPage As Integer
        Private _zoomMode As ZoomMode = ZoomMode.PageWidth
        Private _zoomPercent As Integer = 100

        Public Sub New()
            BackColor = Color.White
            DoubleBuffered = True
            AutoScroll = True
        End Sub

        Public Property CurrentPage As Integer
            Get
                Return _currentPage
            End Get
            Set(ByVal value As Integer)
                If value < 1 OrElse value > LocalReport.GetTotalPages() Then Throw New ArgumentOutOfRangeException(NameOf(CurrentPage))
                _currentPage = value
                Invalidate()
            End Set
        End Property

        Public Property ZoomMode As ZoomMode
            Get
                Return _zoomMode
            End Get
            Set(ByVal value As ZoomMode)
                _zoomMode = value
                Invalidate()
            End Set
        End Property

        Public Property ZoomPercent As Integer
            Get
                Return _zoomPercent
            End Get
            Set(ByVal value As Integer)
                _zoomPercent = value
                Invalidate()
            End Set
        End Property

        Public Event RenderingComplete As EventHandler

        ''' <summary>
        ''' Builds on the calling thread and raises RenderingComplete before returning; the real
        ''' viewer processes the report in the background and raises it later.
        ''' </summary>
        Public Sub RefreshReport()
            LocalReport.Build()
            _currentPage = If(LocalReport.GetTotalPages() > 0, 1, 0)
            Invalidate()
            RaiseEvent RenderingComplete(Me, EventArgs.Empty)
        End Sub

        Private Sub DrawPage(ByVal g As Graphics, ByVal page As Integer, ByVal size As Single)
            If page < 1 OrElse page > LocalReport.Pages.Count Then Exit Sub
            Using f As New Font("Courier New", size)
                Dim y As Single = 10
                For Each line As String In LocalReport.Pages(page - 1)
                    g.DrawString(line, f, Brushes.Black, 10, y)
                    y += f.GetHeight(g)
                Next
            End Using
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Only Percent scales the text; FullPage and PageWidth both draw at 9 points, where
            ' the real viewer fits the page to the control.
            DrawPage(e.Graphics, _currentPage, If(_zoomMode = ZoomMode.Percent, 9.0F * _zoomPercent / 100, 9.0F))
        End Sub

        ''' <summary>
        ''' Prints every page through WinForms' print dialog.
        ''' </summary>
        Public Function PrintDialog() As DialogResult
            Using doc As New PrintDocument(), dialog As New PrintDialog()
                dialog.Document = doc
                Dim result As DialogResult = dialog.ShowDialog(Me)
                If result = DialogResult.OK Then
                    Dim page As Integer = 1
                    AddHandler doc.PrintPage, Sub(sender, e)
                                                  DrawPage(e.Graphics, page, 9.0F)
                                                  page += 1
                                                  e.HasMorePages = page <= LocalReport.GetTotalPages()
                                              End Sub
                    doc.Print()
                End If
                Return result
            End Using
        End Function
    End Class

End Namespace
