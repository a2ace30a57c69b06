' Stands in for Microsoft.Reporting.WinForms.ReportViewer (the Report Viewer control): shows its
' LocalReport in plain controls, the report's name in a label, its parameters in a list and each data
' source's rows in a grid, rebuilt by RefreshReport and emptied by Clear; its toolbar has a Print button.
Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport()
        Public ReadOnly Property ServerReport As New ServerReport()
        Public Property ZoomMode As ZoomMode = ZoomMode.FullPage

        Private ReadOnly page As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .Name = "Page"}

        Public Sub New()
            Controls.Add(page)
            Dim tools As New ToolStrip With {.Name = "Toolbar"}
            tools.Items.Add("Print", Nothing, AddressOf PrintReport).Name = "Print"
            Controls.Add(tools)
        End Sub

        ''' <summary>The toolbar's Print: prints the shown report to the default printer, as
        ''' LocalReportExtensions.Print does, each page rendered as a picture filling a printed page.</summary>
        Private Sub PrintReport(sender As Object, e As EventArgs)
            Dim pages As New List(Of Image)
            Do
                Dim png = LocalReport.Render("IMAGE", "<DeviceInfo><OutputFormat>PNG</OutputFormat><StartPage>" & (pages.Count + 1) & "</StartPage></DeviceInfo>", Nothing, Nothing, Nothing, Nothing, Nothing)
                If png.Length = 0 Then Exit Do
                pages.Add(Image.FromStream(New IO.MemoryStream(png)))
            Loop
            Dim printed = 0
            Using doc As New Printing.PrintDocument With {.PrintController = New Printing.StandardPrintController()}
                AddHandler doc.PrintPage, Sub(s As Object, p As Printing.PrintPageEventArgs)
                                              p.Graphics.DrawImage(pages(printed), p.PageBounds)
                                              printed += 1
                                              p.HasMorePages = printed < pages.Count
                                          End Sub
                doc.Print()
            End Using
        End Sub

        ''' <summary>Shows the report as its parameters and data sources now stand.</summary>
        Public Sub RefreshReport()
            Clear()
            ' Controls docked to the top stack in reverse order of adding: add the last one first.
            For Each source In LocalReport.DataSources.Reverse()
                Dim table = TryCast(source.Value, DataTable)
                If table Is Nothing Then Continue For
                Dim grid As New DataGridView With {.Name = source.Name, .Dock = DockStyle.Top, .ReadOnly = True, .AllowUserToAddRows = False,
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells, .Height = 60 + 22 * table.Rows.Count}
                grid.DataSource = table
                page.Controls.Add(grid)
                page.Controls.Add(New Label With {.Text = source.Name, .Dock = DockStyle.Top, .AutoSize = False, .Height = 20})
            Next
            Dim parameters As New ListView With {.Name = "Parameters", .Dock = DockStyle.Top, .View = View.Details, .FullRowSelect = True,
                .Height = 30 + 18 * LocalReport.Parameters.Count}
            parameters.Columns.Add("Parameter", 160)
            parameters.Columns.Add("Value", 400)
            For Each name As String In LocalReport.Parameters.Keys
                parameters.Items.Add(New ListViewItem({name, LocalReport.Parameters(name)}))
            Next
            page.Controls.Add(parameters)
            page.Controls.Add(New Label With {.Name = "ReportName", .Text = LocalReport.DisplayName, .Dock = DockStyle.Top, .Height = 30,
                .Font = New Font(Font.FontFamily, 14, FontStyle.Bold)})
        End Sub

        ''' <summary>Empties the view.</summary>
        Public Sub Clear()
            For Each c As Control In page.Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            page.Controls.Clear()
        End Sub
    End Class

End Namespace
