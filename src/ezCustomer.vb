''' <summary>
''' The customer of an ezSalesOrder (its ObjectCustomer).
''' </summary>
Public Class ezCustomer
End Class
