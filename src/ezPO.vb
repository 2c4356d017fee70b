''' <summary>
''' One entry of the form's purchase-order list (ePOList).
''' </summary>
Public Class ezPO
End Class
