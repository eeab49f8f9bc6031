' Stand-in for the FireSharp client library, which is not served here. It speaks the database's
' REST form: GET, PUT and DELETE of BasePath + path + ".json", with AuthSecret as the auth value.
Imports System.Net
Imports System.Text
Imports FireSharp.Config
Imports FireSharp.Interfaces
Imports FireSharp.Response
Imports Newtonsoft.Json

Namespace FireSharp.Config
    Public Class FirebaseConfig
        Public Property AuthSecret As String
        Public Property BasePath As String
    End Class
End Namespace

Namespace FireSharp.Response
    ''' <summary>
    ''' Only the body is kept; FireSharp's response also carries the HTTP status code.
    ''' </summary>
    Public Class FirebaseResponse
        Public Sub New(body As String)
            Me.Body = body
        End Sub

        Public ReadOnly Property Body As String

        Public Function ResultAs(Of T)() As T
            Return JsonConvert.DeserializeObject(Of T)(Body)
        End Function
    End Class

    Public Class SetResponse
        Inherits FirebaseResponse

        Public Sub New(body As String)
            MyBase.New(body)
        End Sub
    End Class
End Namespace

Namespace FireSharp.Interfaces
    Public Interface IFirebaseClient
        Function [Get](path As String) As FirebaseResponse
        Function [Set](Of T)(path As String, data As T) As SetResponse
        Function Delete(path As String) As FirebaseResponse
    End Interface
End Namespace

Namespace FireSharp
    Public Class FirebaseClient
        Implements IFirebaseClient

        Private ReadOnly config As FirebaseConfig

        Public Sub New(config As FirebaseConfig)
            Me.config = config
        End Sub

        Public Function [Get](path As String) As FirebaseResponse Implements IFirebaseClient.Get
            Return New FirebaseResponse(Send("GET", path, Nothing))
        End Function

        Public Function [Set](Of T)(path As String, data As T) As SetResponse Implements IFirebaseClient.Set
            Return New SetResponse(Send("PUT", path, JsonConvert.SerializeObject(data)))
        End Function

        Public Function Delete(path As String) As FirebaseResponse Implements IFirebaseClient.Delete
            Return New FirebaseResponse(Send("DELETE", path, Nothing))
        End Function

        Private Function Send(method As String, path As String, body As String) As String
            Dim address = config.BasePath.TrimEnd("/"c) & "/" & path.Trim("/"c) & ".json?auth=" & Uri.EscapeDataString(config.AuthSecret)
            Using web As New WebClient With {.Encoding = Encoding.UTF8}
                If method = "GET" Then Return web.DownloadString(address)
                Return web.UploadString(address, method, If(body, ""))
            End Using
        End Function
    End Class
End Namespace
