Imports FireSharp.Config
Imports FireSharp.Response
Imports FireSharp.Interfaces
Imports Yort.Ntp
Imports RestSharp.Authenticators

Public Class DiscWebvb
    Public Property Webhook
    Public Property Api
End Class
