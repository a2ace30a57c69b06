' Stands in for Microsoft.Office.Interop.Excel (Excel driven through COM): opens a real .xlsx file
' through ClosedXML and gives the members Frm_Import reads, Workbooks.Open, Worksheets(name),
' UsedRange, Rows.Count and Cells(row, column).Text, with Close and Quit.
Imports ClosedXML.Excel

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks()

        ''' <summary>Ends Excel: every workbook still open is closed.</summary>
        Public Sub Quit()
            For Each book In Workbooks.Opened.ToList()
                book.Close()
            Next
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Opened As New List(Of Workbook)

        Public Function Open(Filename As String) As Workbook
            Dim book As New Workbook(New XLWorkbook(Filename), Me)
            Opened.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly book As XLWorkbook
        Private ReadOnly owner As Workbooks

        Friend Sub New(book As XLWorkbook, owner As Workbooks)
            Me.book = book
            Me.owner = owner
        End Sub

        ''' <summary>The sheet of that name (or 1-based position).</summary>
        Public ReadOnly Property Worksheets(index As Object) As Worksheet
            Get
                Return New Worksheet(If(TypeOf index Is String, book.Worksheet(CStr(index)), book.Worksheet(CInt(index))))
            End Get
        End Property

        Public Sub Close()
            owner.Opened.Remove(Me)
            book.Dispose()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly sheet As IXLWorksheet

        Friend Sub New(sheet As IXLWorksheet)
            Me.sheet = sheet
        End Sub

        ''' <summary>The block from the first to the last cell holding a value.</summary>
        Public ReadOnly Property UsedRange As Range
            Get
                Return New Range(sheet.RangeUsed())
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly area As IXLRange

        Friend Sub New(area As IXLRange)
            Me.area = area
        End Sub

        Public ReadOnly Property Rows As Rows
            Get
                Return New Rows(If(area Is Nothing, 0, area.RowCount()))
            End Get
        End Property

        ''' <summary>The cell at row and column counted from the range's first cell (1-based).</summary>
        Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
            Get
                Return New Range(area.Cell(row, column).AsRange())
            End Get
        End Property

        ''' <summary>The first cell's value as Excel displays it, with its number format.</summary>
        Public ReadOnly Property Text As String
            Get
                Return area.FirstCell().GetFormattedString()
            End Get
        End Property
    End Class

    Public Class Rows
        Public ReadOnly Property Count As Integer

        Friend Sub New(count As Integer)
            Me.Count = count
        End Sub
    End Class

End Namespace
