' Stands in for Microsoft.Reporting.WinForms (Report Viewer's local reports): a LocalReport holds the
' report's name, parameters and data sources as the program sets them, and renders them, without the
' .rdlc layout, as a plain page of text: the name, each parameter, and each data source's rows.
Imports System.Collections.ObjectModel

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportParameter
        Friend ReadOnly Name As String
        Friend ReadOnly Value As String

        Public Sub New(name As String, value As String, Optional visible As Boolean = True)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        ''' <summary>The dataset name the layout refers to.</summary>
        Public Property Name As String
        ''' <summary>The rows: a DataTable (or Nothing).</summary>
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, dataSourceValue As DataTable)
            Me.Name = name
            Value = dataSourceValue
        End Sub
    End Class

    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    ''' <summary>A message the renderer gives besides its output.</summary>
    Public Class Warning
    End Class

    ''' <summary>What local and server reports share: their parameters.</summary>
    Public MustInherit Class Report
        ' Parameter values by name, in the order first set; setting a name again replaces its value.
        Friend ReadOnly Parameters As New Specialized.OrderedDictionary()

        Public Sub SetParameters(parameter As ReportParameter)
            Parameters(parameter.Name) = parameter.Value
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each parameter In parameters.Where(Function(p) p IsNot Nothing)
                SetParameters(parameter)
            Next
        End Sub
    End Class

    Public Class LocalReport
        Inherits Report
        Implements IDisposable

        ''' <summary>File name of the report's .rdlc layout.</summary>
        Public Property ReportPath As String
        ''' <summary>Resource name of a layout embedded in the program.</summary>
        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean
        Public ReadOnly Property DataSources As New ReportDataSourceCollection()

        ''' <summary>Renders the report: format "PDF" gives a PDF document, "IMAGE" one page as a PNG
        ''' picture (the page is chosen by &lt;StartPage&gt; in deviceInfo; past the last page the result
        ''' is empty).</summary>
        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                               ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            streams = New String() {}
            warnings = New Warning() {}
            encoding = Nothing
            Select Case format.ToUpperInvariant()
                Case "PDF"
                    mimeType = "application/pdf"
                    fileNameExtension = "pdf"
                    Return PageWriter.Pdf(Me)
                Case "IMAGE"
                    mimeType = "image/png"
                    fileNameExtension = "png"
                    Return PageWriter.Png(Me, deviceInfo)
                Case Else
                    Throw New ArgumentException("Specified argument was out of the range of valid values: " & format)
            End Select
        End Function

        ''' <summary>The report's name: its layout's file name without folder or extension.</summary>
        Friend ReadOnly Property DisplayName As String
            Get
                Dim source = If(String.IsNullOrEmpty(ReportPath), ReportEmbeddedResource, ReportPath)
                If String.IsNullOrEmpty(source) Then Return ""
                source = source.Substring(source.LastIndexOfAny({"\"c, "/"c}) + 1)
                If source.EndsWith(".rdlc", StringComparison.OrdinalIgnoreCase) Then source = source.Substring(0, source.Length - 5)
                ' An embedded resource name carries the program's namespace in front.
                If String.IsNullOrEmpty(ReportPath) Then source = source.Substring(source.LastIndexOf("."c) + 1)
                Return source
            End Get
        End Property

        ''' <summary>The report's content as lines of text, as it is shown, printed and rendered.</summary>
        Friend Function TextLines() As List(Of String)
            Dim lines As New List(Of String) From {DisplayName, ""}
            For Each name As String In Parameters.Keys
                lines.Add(name & ": " & Parameters(name))
            Next
            For Each source In DataSources
                Dim table = TryCast(source.Value, DataTable)
                If table Is Nothing Then Continue For
                lines.Add("")
                lines.Add(source.Name)
                lines.Add(String.Join(" | ", table.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each row As DataRow In table.Rows
                    lines.Add(String.Join(" | ", row.ItemArray.Select(Function(v) Convert.ToString(v))))
                Next
            Next
            Return lines
        End Function

        ''' <summary>Frees the rendered output; the report stays usable.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>Reports run in the program's own domain here, so there is no sandbox to release.</summary>
        Public Sub ReleaseSandboxAppDomain()
        End Sub
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

End Namespace
