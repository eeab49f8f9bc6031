' Stand-in for the hosted database, the vehicle API and the chat webhook, which cannot be reached
' here. It holds one JSON tree, loaded from a data file, and answers on path + ".json": GET gives
' the node or null, PUT sets it, DELETE removes it and POST of a form adds its fields as a new child.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Web
Imports Newtonsoft.Json.Linq

Public Class DatabaseServer
    Private ReadOnly listener As New HttpListener
    Private tree As JToken
    Private pushCount As Integer

    Public Sub New(port As Integer, dataFile As String)
        tree = JToken.Parse(File.ReadAllText(dataFile))
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim loopThread As New Thread(AddressOf Serve) With {.IsBackground = True}
        loopThread.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch
                Return
            End Try
            Dim reply As String
            Try
                Dim body As String
                Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                    body = reader.ReadToEnd()
                End Using
                ' The auth query value is never read, so every request is answered, whereas
                ' Firebase rejects an invalid auth secret.
                Dim keys = Uri.UnescapeDataString(context.Request.Url.AbsolutePath).Replace(".json", "").Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
                reply = Answer(context.Request.HttpMethod, keys, body).ToString(Newtonsoft.Json.Formatting.None)
            Catch ex As Exception
                context.Response.StatusCode = 400
                reply = ex.Message
            End Try
            Dim bytes = Encoding.UTF8.GetBytes(reply)
            context.Response.ContentType = "application/json"
            context.Response.ContentLength64 = bytes.Length
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        End While
    End Sub

    Private Function Answer(method As String, keys As String(), body As String) As JToken
        Select Case method
            Case "PUT"
                Dim value = JToken.Parse(body)
                Place(keys, value)
                Return value
            Case "DELETE"
                Place(keys, Nothing)
                Return JValue.CreateNull()
            ' The body is read as form fields, not as the JSON that Firebase's REST POST takes.
            ' The new key is hex ticks plus a counter, not a Firebase push ID. Only the {"name":
            ' key} reply matches Firebase.
            Case "POST"
                Dim fields = HttpUtility.ParseQueryString(body)
                Dim child As New JObject
                For Each name As String In fields
                    child(name) = fields(name)
                Next
                pushCount += 1
                Dim key = "-" & DateTime.UtcNow.Ticks.ToString("x") & pushCount
                Place(keys.Concat({key}).ToArray(), child)
                Return New JObject From {{"name", key}}
            Case Else
                Dim node = tree
                For Each key In keys
                    node = TryCast(node, JObject)?(key)
                Next
                Return If(node, JValue.CreateNull())
        End Select
    End Function

    ''' <summary>Sets the node at keys to value, making the parents on the way; Nothing removes it.</summary>
    Private Sub Place(keys As String(), value As JToken)
        If keys.Length = 0 Then
            tree = If(value, New JObject)
            Return
        End If
        If TypeOf tree IsNot JObject Then tree = New JObject
        Dim parent = CType(tree, JObject)
        For Each key In keys.Take(keys.Length - 1)
            If TypeOf parent(key) IsNot JObject Then
                If value Is Nothing Then Return
                parent(key) = New JObject
            End If
            parent = CType(parent(key), JObject)
        Next
        If value Is Nothing Then
            parent.Remove(keys.Last())
        Else
            parent(keys.Last()) = value
        End If
    End Sub
End Class
