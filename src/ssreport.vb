''' <summary>
''' Holds one row of values as auto-implemented properties with no logic, so stotal and gtotal are
''' never derived from each other here.
''' </summary>
Public Class ssreport
    Public Property billno As String
    Public Property proname As String
    Public Property pcate As String
    ''' <summary>
    ''' Amounts are Double, so sums over many rows can show binary rounding residue.
    ''' </summary>
    Public Property discount As Double
    Public Property gst As Double
    Public Property ctotal As Double
    Public Property stotal As Double
    Public Property sdate As Date
    Public Property scom As Double
    Public Property sman As String
    Public Property sv As Double
    Public Property client As String
    Public Property sstatus As String
    Public Property sremarks As String
    Public Property clientname As String
    Public Property suppliername As String

    Public Property gtotal As Double

    Public Property rBno As String
    Public Property username As String
    Public Property ucounter As String


End Class
