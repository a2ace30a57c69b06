''' <summary>
''' One bill line of a digital_invoice, serialised under the property names.
''' </summary>
Public Class digitalinvoice_item
    ''' <summary>
    ''' quantity is an Integer, so a fractional quantity cannot be held; Visual Basic rounds half to
    ''' even on conversion, so 2.5 stores 2.
    ''' </summary>
    Public Property hsCode As String
    Public Property productDescription As String
    Public Property rate As String
    Public Property uoM As String
    Public Property quantity As Integer
    Public Property totalValues As Double
    Public Property valueSalesExcludingST As Double
    Public Property fixedNotifiedValueOrRetailPrice As Double
    Public Property salesTaxApplicable As Double
    ''' <summary>
    ''' Like fedPayable, this withheld tax holds whole amounts only, while the other tax amounts are
    ''' Double.
    ''' </summary>
    Public Property salesTaxWithheldAtSource As Integer
    Public Property extraTax As String
    Public Property furtherTax As Double
    Public Property sroScheduleNo As String
    Public Property fedPayable As Integer
    Public Property discount As Double
    Public Property saleType As String
    Public Property sroItemSerialNo As String
End Class
