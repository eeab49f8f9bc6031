' Posts a message as a single form field to the WebHook URL through a WebClient, then shows the
' outcome in the Main form's message dialog. WebHook must be set before SendMessage is called.
Imports System.Collections.Specialized
Imports System.Net
Imports App.Strings
Imports Guna.UI2.WinForms

Public Class dWebHook : Implements IDisposable

    Private ReadOnly w_Client As WebClient
    Private Shared w_Send As New NameValueCollection

    Public Property WebHook As String

    Private w_Sent As Boolean

    Public Sub New()
        w_Client = New WebClient
    End Sub

    Public Sub SendMessage(msgSend As String)
        w_Send.Add(StringPool.겑겓(), msgSend)

        Try
            w_Client.UploadValues(WebHook, w_Send)
            My.Forms.Main.Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            My.Forms.Main.Guna2MessageDialog1.Show(StringPool.겑걱())
        Catch
            My.Forms.Main.Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            My.Forms.Main.Guna2MessageDialog1.Show(StringPool.겑걞())
        End Try

        ' Removing the key after the upload, on both the success and failure paths, leaves the
        ' shared collection empty for the next call.
        w_Send.Remove(StringPool.겑겓())
    End Sub


    Public Sub Dispose()
        w_Client.Dispose()
    End Sub

    Private Sub IDisposable_Dispose() Implements IDisposable.Dispose
        w_Client.Dispose()
    End Sub

End Class
