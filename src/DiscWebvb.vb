''' <summary>
''' Holds a webhook and an API value as untyped (Object) properties, with no behavior.
''' </summary>
Public Class DiscWebvb
    Public Property Webhook
    Public Property Api
End Class
