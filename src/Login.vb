Imports FireSharp
Imports FireSharp.Config
Imports FireSharp.Interfaces

Public Class Login
    ''' <summary>
    ''' Set by a good sign-in before Main is made: Main records Uname as Repaired_By, ends the chat
    ''' message with DiscordId, posts it to Webhk and reads the model-name suggestions from
    ''' VehicleApi.
    ''' </summary>
    Public Uname As String, VehicleApi As String, Webhk As String, DiscordId As String

    ReadOnly config As New FirebaseConfig With {
           .AuthSecret = "YOUR_FIREBASE_AUTH_SECRET",
           .BasePath = If(Environment.GetEnvironmentVariable("WELBEVAN_DATABASE"), "https://billing-db.example/")
       }

    ''' <summary>
    ''' UserData holds no role, so the mechanics' and the admins' accounts are kept in nodes of
    ''' their own, keyed by username. A mechanic gets Main, an admin AdminMain, hosted in this window.
    ''' </summary>
    Private Sub Guna2GradientButton1_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton1.Click
        Try
            Dim client As IFirebaseClient = New FirebaseClient(config)
            Dim typed As New UserData With {.username = Guna2TextBox1.Text, .password = Guna2TextBox2.Text}
            Dim account As UserData = Nothing
            Dim isAdmin As Boolean = False
            ' A blank name would read a whole node, so it finds no account.
            If Not String.IsNullOrWhiteSpace(typed.username) Then
                account = client.Get("tyK4MU7PSfN6vP9O0QDx/" & typed.username).ResultAs(Of UserData)()
                If account Is Nothing Then
                    account = client.Get("lFIKelBG4b0ylxl34CJe/" & typed.username).ResultAs(Of UserData)()
                    isAdmin = account IsNot Nothing
                End If
            End If
            If Not UserData.IsEqual(account, typed) Then
                UserData.ShowError()
                Exit Sub
            End If

            Uname = account.username
            DiscordId = account.discordid
            Dim hooks As DiscWebvb = client.Get("XyhStm8OmACp8AaTCIqf").ResultAs(Of DiscWebvb)()
            Webhk = hooks.Webhook
            VehicleApi = hooks.Api

            Dim screen As Form = If(isAdmin, CType(AdminMain, Form), Main)
            screen.TopLevel = False
            screen.Location = New Point(0, 30)
            Guna2ShadowPanel1.Visible = False
            Controls.Add(screen)
            screen.Show()
        Catch ex As Exception
            Guna2MessageDialog1.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Whether the database can be reached: a read of the transaction counter answers.
    ''' </summary>
    Public Function Internetstatus() As Boolean
        Try
            Dim client As IFirebaseClient = New FirebaseClient(config)
            client.Get("JPU-cNt-8IhCQ9AKi-ZO")
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
