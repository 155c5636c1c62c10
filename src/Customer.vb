''' <summary>
''' Holds the five text fields of one customer row, filled by DAL.getCustomers.
''' </summary>
Public Class Customer
    Public Property CustomerID As String
    Public Property CompanyName As String
    Public Property ContactName As String
    Public Property City As String
    Public Property Country As String
End Class
