''' <summary>
''' Carries one record's values as auto-implemented properties with no logic, so nothing here
''' computes or checks totals, tax or quantities; each holds whatever the caller assigns.
''' </summary>
Public Class product
    Public Property code As String
    Public Property Bcode As String
    Public Property lm As String
    Public Property Descritpion As String
    Public Property Category As String
    Public Property supplier As String
    ''' <summary>
    ''' Unset Date properties hold Date.MinValue, not Nothing.
    ''' </summary>
    Public Property prodate As Date
    Public Property expdate As Date

    ''' <summary>
    ''' These are Decimal while the amounts below are Double; assigning a Double result here needs
    ''' CDec under Option Strict.
    ''' </summary>
    Public Property salegst As Decimal
    Public Property purgst As Decimal

    Public Property purdisc As Double
    Public Property sprice As Double
    Public Property wprice As Double
    Public Property rprice As Double
    Public Property ptotal As Double
    Public Property stotal As Double
    Public Property pdicount As Double
    Public Property pqty As Decimal
    Public Property wqty As Decimal
    Public Property Qlwr As Integer
    Public Property reorder As Integer
    Public Property pgst As Double
    Public Property sdisc As Double
    Public Property batchno As String
    Public Property username As String
    Public Property usertype As String
    Public Property pschem As Integer
    Public Property uprod As String


    Public Property qty4 As Integer
    Public Property qty5 As Integer
End Class
