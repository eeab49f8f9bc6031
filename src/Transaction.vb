''' <summary>
''' Wraps a single transaction ID in an untyped Object property.
''' </summary>
Public Class Transaction
    Public Property Transaction_ID
End Class
